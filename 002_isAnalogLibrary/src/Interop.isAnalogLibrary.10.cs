/*
 * Declares the managed side of a COM control library: delegate types for a thermometer control's
 * events, integer-backed enums that carry style and mode settings, and a runtime-callable class
 * for an analog display control. None of the members has a managed body. Every method of
 * iAnalogDisplayXClass is an extern InternalCall, so the runtime turns each call into a call on
 * the COM object, matched through its DispId. Strings are marshalled as BSTR and object values as
 * VARIANT. Enum members take implicit values starting at zero, so reordering or inserting members
 * changes the integers they stand for.
 */
namespace isAnalogLibrary
{
	/// <summary>
	/// ComVisible(false) keeps this delegate out of what COM sees; it exists so managed handlers
	/// can subscribe. Button and Shift arrive as 16-bit values and X and Y as 32-bit ints, all
	/// marked In, so a handler cannot hand changes back through them.
	/// </summary>
	[System.Runtime.InteropServices.ComVisible(false)]
	public delegate void IiThermometerXEvents_OnMouseUpEventHandler([System.Runtime.InteropServices.In] short Button, [System.Runtime.InteropServices.In] short Shift, [System.Runtime.InteropServices.In] int X, [System.Runtime.InteropServices.In] int Y);
	/// <summary>
	/// Only the int Index is delivered; the event carries no data value of its own.
	/// </summary>
	[System.Runtime.InteropServices.ComVisible(false)]
	public delegate void IiThermometerXEvents_OnNewOPCDataEventHandler([System.Runtime.InteropServices.In] int Index);
	/// <summary>
	/// The handler gets no arguments, so it learns only that the event fired and must read any
	/// state it needs from the control itself.
	/// </summary>
	[System.Runtime.InteropServices.ComVisible(false)]
	public delegate void IiThermometerXEvents_OnPositionChangeEventHandler();
	/// <summary>
	/// OnPositionUnderLimit below has the identical signature with one int LimitIndex, so a single
	/// method can be attached to both when the direction does not matter to it.
	/// </summary>
	[System.Runtime.InteropServices.ComVisible(false)]
	public delegate void IiThermometerXEvents_OnPositionOverLimitEventHandler([System.Runtime.InteropServices.In] int LimitIndex);
	/// <summary>
	/// Like OnPositionUnderMin, this takes no arguments, so it has the same shape as
	/// OnPositionChange and one parameterless method fits all three.
	/// </summary>
	[System.Runtime.InteropServices.ComVisible(false)]
	public delegate void IiThermometerXEvents_OnPositionOverMaxEventHandler();
	[System.Runtime.InteropServices.ComVisible(false)]
	public delegate void IiThermometerXEvents_OnPositionUnderLimitEventHandler([System.Runtime.InteropServices.In] int LimitIndex);
	[System.Runtime.InteropServices.ComVisible(false)]
	public delegate void IiThermometerXEvents_OnPositionUnderMinEventHandler();
	/// <summary>
	/// The Guid attribute ties this enum to its type library entry; values run taLeftJustify = 0,
	/// taRightJustify = 1, taCenter = 2.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412DAF-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxAlignment
	{
		taLeftJustify,
		taRightJustify,
		taCenter
	}
	/// <summary>
	/// Four implicit ordinals from bdLeftToRight = 0 to bdRightToLeftReadingOnly = 3.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412DB0-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxBiDiMode
	{
		bdLeftToRight,
		bdRightToLeft,
		bdRightToLeftNoAlign,
		bdRightToLeftReadingOnly
	}
	/// <summary>
	/// Only two members, 0 and 1; C# still allows any int to be cast to this type, and such a value
	/// has no named member on the managed side.
	/// </summary>
	[System.Runtime.InteropServices.Guid("269756E6-17E0-4CCD-A2BF-826373FA5892")]
	public enum TxHelpType
	{
		htKeyword,
		htContext
	}
	/// <summary>
	/// mbLeft = 0, mbRight = 1, mbMiddle = 2, in that order.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412DAE-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxMouseButton
	{
		mbLeft,
		mbRight,
		mbMiddle
	}
	/// <summary>
	/// Center is listed first, so the default value 0 of an unset field of this type means
	/// iahCenter, not left.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412DAC-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiAlignmentHorizontal
	{
		iahCenter,
		iahLeft,
		iahRight
	}
	/// <summary>
	/// As with the horizontal enum, 0 is iavCenter; iavTop = 1 and iavBottom = 2.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412DD7-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiAlignmentVertical
	{
		iavCenter,
		iavTop,
		iavBottom
	}
	/// <summary>
	/// iagpsArrowLine is 0 and therefore the default; iagpsTriangle is 3.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412DD8-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiAngularGaugePointerStyle
	{
		iagpsArrowLine,
		iagpsArrow,
		iagpsLine,
		iagpsTriangle
	}
	/// <summary>
	/// Two states: iassAutoMinMax = 0, which is the default, and iassFixedMinMax = 1.
	/// </summary>
	[System.Runtime.InteropServices.Guid("32B996E0-2597-11D4-85C6-00A0CC3A58C9")]
	public enum TxiAutoScaleStyle
	{
		iassAutoMinMax,
		iassFixedMinMax
	}
	/// <summary>
	/// ibsNone = 0, so a field of this type that was never assigned means no bevel.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412DAD-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiBevelStyle
	{
		ibsNone,
		ibsRaised,
		ibsLowered
	}
	/// <summary>
	/// There is no Flags attribute and the values 0 to 3 are plain ordinals, so compare them for
	/// equality rather than combining them with bitwise operators.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412E16-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiDirection
	{
		idUp,
		idDown,
		idRight,
		idLeft
	}
	/// <summary>
	/// Twelve ordinal values from ifdTopBottom = 0 to ifdCircleIn = 11; like the other enums here
	/// they are not flags and are not meant to be combined.
	/// </summary>
	[System.Runtime.InteropServices.Guid("6F367B66-2E71-11D3-85BF-00105AC8B715")]
	public enum TxiFillDirection
	{
		ifdTopBottom,
		ifdBottomTop,
		ifdLeftRight,
		ifdRightLeft,
		ifdTopLeftBottomRight,
		ifdBottomRightTopLeft,
		ifdBottomLeftTopRight,
		ifdTopRightBottomLeft,
		/// <summary>
		/// ifdRectangleOut is 8, the first member after the eight linear directions 0 to 7.
		/// </summary>
		ifdRectangleOut,
		ifdRectangleIn,
		ifdCircleOut,
		ifdCircleIn
	}
	/// <summary>
	/// ifisNone = 0 is the default and ifisAuto = 1.
	/// </summary>
	[System.Runtime.InteropServices.Guid("483CA520-1002-11D4-85C6-00A0CC3A58C9")]
	public enum TxiFilterInputStyle
	{
		ifisNone,
		ifisAuto
	}
	/// <summary>
	/// Six styles numbered 0 to 5; for example ikisLineCustom is 4 and ikisTriangle is 5.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412DC9-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiKnobIndicatorStyle
	{
		ikisDotLowered,
		ikisDotRaised,
		ikisDot,
		ikisLineCenter,
		ikisLineCustom,
		ikisTriangle
	}
	[System.Runtime.InteropServices.Guid("C5412DCA-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiKnobStyle
	{
		iksRaisedEdge,
		iksRaised,
		iksSunken,
		iksSunkenEdge
	}
	[System.Runtime.InteropServices.Guid("47B02251-9184-11D4-AB3A-00D0B73CD708")]
	public enum TxiLabelAlignment
	{
		ilaCenter,
		ilaJustified
	}
	[System.Runtime.InteropServices.Guid("389C5D40-8E36-47B0-AD87-C93449540446")]
	public enum TxiLabelBorderStyle
	{
		ilbsNone,
		ilbsSingle,
		ilbsLowered,
		ilbsRaised
	}
	/// <summary>
	/// ilsNone = 0, ilsZeros = 1, ilsSpaces = 2.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412E35-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiLeadingStyle
	{
		ilsNone,
		ilsZeros,
		ilsSpaces
	}
	[System.Runtime.InteropServices.Guid("C5412E17-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiLedBarSegmentStyle
	{
		ilbssRectangle,
		ilbssCircle,
		ilbssTriangle
	}
	[System.Runtime.InteropServices.Guid("A674AA4D-0F4A-42AA-ADB4-E9B013FCA1E7")]
	public enum TxiLedSpiralStyle
	{
		ilssProgress,
		ilssPointer
	}
	/// <summary>
	/// ilgpsPointer = 0 is the default and ilgpsColorBar = 3.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412DEB-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiLinearGaugePointerStyle
	{
		ilgpsPointer,
		ilgpsTriangle,
		ilgpsTLine,
		ilgpsColorBar
	}
	/// <summary>
	/// ioVertical = 0, so an unset orientation field means vertical.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412DE9-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiOrientation
	{
		ioVertical,
		ioHorizontal
	}
	/// <summary>
	/// iosBottomRight = 0 and iosTopLeft = 1.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412DEA-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiOrientationSide
	{
		iosBottomRight,
		iosTopLeft
	}
	/// <summary>
	/// ipfrsMin = 0, ipfrsMax = 1, ipfrsValue = 2.
	/// </summary>
	[System.Runtime.InteropServices.Guid("DDFDE102-137C-46F5-BCAB-83B818FC0629")]
	public enum TxiPointerFillReferenceStyle
	{
		ipfrsMin,
		ipfrsMax,
		ipfrsValue
	}
	/// <summary>
	/// ipsSignificantDigits = 0 is the default; ipsFixedDecimalPoints = 1.
	/// </summary>
	[System.Runtime.InteropServices.Guid("FC35F480-21A2-11D4-85C6-00A0CC3A58C9")]
	public enum TxiPrecisionStyle
	{
		ipsSignificantDigits,
		ipsFixedDecimalPoints
	}
	[System.Runtime.InteropServices.Guid("3E4DD261-3A66-11D4-A0EB-00D0B73CD708")]
	public enum TxiSliderMouseControlStyle
	{
		ismcsSlideOnly,
		ismcsSlidePage,
		ismcsGoto
	}
	/// <summary>
	/// Six members from ispsLed = 0 to ispsBitmap = 5.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412E08-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiSliderPointerStyle
	{
		ispsLed,
		ispsPointer,
		ispsBar,
		ispsLightBar,
		ispsBarColor,
		ispsBitmap
	}
	/// <summary>
	/// istsBox = 0 through istsBevelRasied = 3.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412E09-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiSliderTrackStyle
	{
		istsBox,
		istsLine,
		istsBevelLowered,
		istsBevelRasied
	}
	/// <summary>
	/// itisBulb = 0 is the default; the three bar styles take 1 to 3.
	/// </summary>
	[System.Runtime.InteropServices.Guid("5AAB33E0-26C1-11D4-85C6-00A0CC3A58C9")]
	public enum TxiThermometerIndicatorStyle
	{
		itisBulb,
		itisBar,
		itisBarSunken,
		itisBarRaised
	}
	/// <summary>
	/// itmnaInside = 0, itmnaCenter = 1, itmnaOutside = 2.
	/// </summary>
	[System.Runtime.InteropServices.Guid("C5412DCB-2E2F-11D3-85BF-00105AC8B715")]
	public enum TxiTickMinorAlignment
	{
		itmnaInside,
		itmnaCenter,
		itmnaOutside
	}
	/// <summary>
	/// Runtime-callable wrapper for the analog display coclass. ComImport with this Guid means that
	/// constructing it asks COM to create the object, and FLicensed marks the coclass as licensed,
	/// so creation may need a license to be present. ClassInterfaceType.None stops the runtime
	/// generating a class interface; members are reached through the implemented interfaces.
	/// ComSourceInterfaces lists the event interface in its double-null-terminated string form,
	/// which is how the IiAnalogDisplayXEvents_Event events get connected to the control.
	/// </summary>
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.ComSourceInterfaces("isAnalogLibrary.IiAnalogDisplayXEvents\0\0"), System.Runtime.InteropServices.Guid("C5412DAA-2E2F-11D3-85BF-00105AC8B715"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate | System.Runtime.InteropServices.TypeLibTypeFlags.FLicensed | System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
	public class iAnalogDisplayXClass : IiAnalogDisplayX, iAnalogDisplayX, IiAnalogDisplayXEvents_Event
	{
		/// <summary>
		/// SpecialName flags let_Font as a property accessor rather than a plain method. The font
		/// crosses as an IFontDisp interface pointer, and the negative DispId lies in the range COM
		/// reserves for standard members.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.CompilerServices.SpecialName, System.Runtime.InteropServices.DispId(-512)]
		public virtual extern void let_Font([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), System.Runtime.InteropServices.ComAliasName("stdole.IFontDisp")] stdole.IFontDisp Value);
		/// <summary>
		/// Also a reserved negative DispId; like every member here it has no managed body, so what
		/// it does is entirely up to the COM object.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(-552)]
		public virtual extern void AboutBox();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(9)]
		public virtual extern void ShowPropertyEditor();
		/// <summary>
		/// Value crosses as a plain double; nothing on the managed side checks it against any
		/// range, so any validation belongs to the control.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(10)]
		public virtual extern void SetValueNoEvent([System.Runtime.InteropServices.In] double Value);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(11)]
		public virtual extern void RepaintAll();
		/// <summary>
		/// The wrapper keeps no count of BeginUpdate and EndUpdate calls; keeping them paired,
		/// including when an exception occurs between them, is the caller's job, for example with
		/// try/finally.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(12)]
		public virtual extern void BeginUpdate();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(13)]
		public virtual extern void EndUpdate();
		/// <summary>
		/// Like BeginUpdate and EndUpdate, Lock and Unlock are separate calls with no managed-side
		/// tracking, so the balance between them rests with the caller.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(14)]
		public virtual extern void Lock();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(15)]
		public virtual extern void Unlock();
		/// <summary>
		/// FileName is marshalled as a BSTR; a null string passes as a null BSTR, and a failing
		/// HRESULT from the call surfaces as a COMException.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(18)]
		public virtual extern void SaveImageToBitmap([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(19)]
		public virtual extern void SaveImageToMetaFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
		/// <summary>
		/// Compression and Progressive pass straight through; the wrapper applies no range check to
		/// Compression.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(20)]
		public virtual extern void SaveImageToJPEG([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.In] int Compression, [System.Runtime.InteropServices.In] bool Progressive);
		/// <summary>
		/// DispIds from 4097 up group the OPC item methods. Each per-item method takes an int Index
		/// that the wrapper passes through unchecked, so the control decides what an out-of-range
		/// index does.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4097)]
		public virtual extern int OPCAddItem();
		/// <summary>
		/// Each call here makes a fresh call into the control; the wrapper caches nothing.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4098)]
		public virtual extern int OPCItemCount();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4099)]
		public virtual extern void OPCRemoveAllItems();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4100)]
		public virtual extern void OPCItemActivate([System.Runtime.InteropServices.In] int Index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4101)]
		public virtual extern void OPCItemDeactivate([System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// The returned BSTR is converted to a managed string by the marshaller, which also frees
		/// the native copy.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4102)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetOPCItemComputerName([System.Runtime.InteropServices.In] int Index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4103)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetOPCItemServerName([System.Runtime.InteropServices.In] int Index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4104)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetOPCItemItemName([System.Runtime.InteropServices.In] int Index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4105)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetOPCItemPropertyName([System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// bool results come back through the marshaller with no caching, so repeated Get calls
		/// each reach the control again.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4106)]
		public virtual extern bool GetOPCItemAutoConnect([System.Runtime.InteropServices.In] int Index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4107)]
		public virtual extern int GetOPCItemUpdateRate([System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// Setters mirror the getters six DispIds higher: for example GetOPCItemComputerName is
		/// 4102 and SetOPCItemComputerName is 4108, both taking the same Index.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4108)]
		public virtual extern void SetOPCItemComputerName([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4109)]
		public virtual extern void SetOPCItemServerName([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4110)]
		public virtual extern void SetOPCItemItemName([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4111)]
		public virtual extern void SetOPCItemPropertyName([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4112)]
		public virtual extern void SetOPCItemAutoConnect([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In] bool Value);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4113)]
		public virtual extern void SetOPCItemUpdateRate([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In] int Value);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4114)]
		public virtual extern void OPCItemLoaded([System.Runtime.InteropServices.In] int Index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4200)]
		public virtual extern int GetObjectPointer();
		/// <summary>
		/// UnmanagedType.Struct marshals the return as a VARIANT, so the object received holds
		/// whatever the control put in it, and the caller must test or cast its type.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4201)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
		public virtual extern object GetBytesJPEG([System.Runtime.InteropServices.In] int Compression, [System.Runtime.InteropServices.In] bool Progressive);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4202)]
		public virtual extern void SavePropertiesToFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4203)]
		public virtual extern void LoadPropertiesFromFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
		/// <summary>
		/// DC is taken as a 32-bit int, so a handle held as another type must be converted to int
		/// before the call; X, Y and Transparent pass by value.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4300)]
		public virtual extern void iPaintToDC([System.Runtime.InteropServices.In] int X, [System.Runtime.InteropServices.In] int Y, [System.Runtime.InteropServices.In] bool Transparent, [System.Runtime.InteropServices.In] int DC);
		/// <summary>
		/// The DispIds 4115 onward continue the OPC block after 4114 even though they are declared
		/// after the 4300 member; the order of members in this class is not what pairs them with
		/// the control's methods.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4115)]
		public virtual extern void OPCItemUpdateResume([System.Runtime.InteropServices.In] int Index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4116)]
		public virtual extern void OPCItemUpdateSuspend([System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// Returns the item's data as a VARIANT-marshalled object; GetOPCItemQuality and
		/// GetOPCItemTimeStamp below read the other values for the same Index in separate calls, so
		/// the three are not read atomically.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4117)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
		public virtual extern object GetOPCItemData([System.Runtime.InteropServices.In] int Index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4118)]
		public virtual extern short GetOPCItemQuality([System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// The timestamp arrives as a bare double with no conversion applied, so interpreting it is
		/// left to the caller.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4119)]
		public virtual extern double GetOPCItemTimeStamp([System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// Value is marshalled to a VARIANT, so the managed type passed decides the variant type
		/// the control receives; for example an int becomes VT_I4 and a double becomes VT_R8.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4120)]
		public virtual extern void SetOPCItemData([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Value);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4121)]
		public virtual extern bool GetOPCItemActive([System.Runtime.InteropServices.In] int Index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4122)]
		public virtual extern bool GetOPCItemAutoError([System.Runtime.InteropServices.In] int Index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4123)]
		public virtual extern void SetOPCItemAutoError([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In] bool Value);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4124)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetOPCItemGroupName([System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// Uses the same Index as GetOPCItemGroupName, one DispId higher at 4125.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4125)]
		public virtual extern void SetOPCItemGroupName([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4126)]
		public virtual extern void OPCDeleteItem([System.Runtime.InteropServices.In] int Index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4127)]
		public virtual extern void OPCItemActivateSuspend([System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// Like GetBytesJPEG, the PNG bytes come back as a VARIANT-marshalled object that the
		/// caller must cast.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4128)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
		public virtual extern object GetBytesPNG([System.Runtime.InteropServices.In] int Compression);
		/// <summary>
		/// Takes a BSTR file name and the same int Compression as GetBytesPNG, again with no range
		/// check in the wrapper.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4129)]
		public virtual extern void SaveImageToPNG([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.In] int Compression);
	}
}

/*
 * Declares three creatable COM coclass wrappers that let managed code create and drive external
 * COM objects: a pivot-table object with one event, a text document object, and a script-context
 * object. None of the classes has a managed body. Every member is an extern InternalCall method,
 * so the runtime forwards each call to the COM instance created from the class Guid. Strings are
 * marshalled as BSTR, object parameters as VARIANT, bools as VARIANT_BOOL, and returned objects as
 * interface pointers. Properties appear as get_/set_ method pairs that share one DispId.
 */
namespace beldeTo
{
	using System;
	using System.Runtime.InteropServices;
	
	
	/// <summary>
	/// Wraps the pivot-table COM class. Because of ComImport and the Guid, writing new
	/// PivotTable16Class() asks COM to create an instance of the class with that identifier, so the
	/// class must be registered on the machine or construction throws. ClassInterfaceType.None
	/// means no extra class interface is generated, so members are reached through the three
	/// implemented interfaces. FCanCreate marks the coclass as creatable. The ComSourceInterfaces
	/// string names the outgoing event interface and its assembly; the runtime loads that type when
	/// a RequestGraph handler is added.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImportAttribute()]
	[global::System.Runtime.InteropServices.GuidAttribute("A6426EB6-EA7B-4DEA-B0CA-AE0D94302A08")]
	[global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	[global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ComSourceInterfacesAttribute("spsspvt._DSpsspvtEvents, Interop.spsspvt, Version=7.4.0.0, Culture=neutral, PublicKeyToken=null\0\0")]
	public class PivotTable16Class : global::spsspvt.ISpssPivotTable, global::beldeTo.PivotTable16, global::beldeTo._DSpsspvtEvents_Event
	{
		/// <summary>
		/// Every method in this class follows one pattern: extern with InternalCall and no body, so
		/// the runtime routes the call to the wrapped COM object. A failing HRESULT from that
		/// object comes back as a managed exception, not as a return code. DispId 1 is the number
		/// COM uses to identify this member for late-bound callers.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1)]
		public virtual extern void Autofit();
		
		/// <summary>
		/// Nothing crosses the boundary but the call itself (DispId 2), so its only observable
		/// effect is on state the COM object keeps between calls on this same instance.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(2)]
		public virtual extern void ClearSelection();
		
		/// <summary>
		/// fileName and indString are typed object and marshalled as UnmanagedType.Struct, that is,
		/// as VARIANT. A string, a number or a managed null (which becomes an empty VARIANT) may
		/// therefore be passed, and the COM side decides what it accepts. bDumpGui uses the COM
		/// default bool marshalling, VARIANT_BOOL, where true is sent as -1 and false as 0.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(3)]
		public virtual extern void DumpTable(
			[global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object fileName, 
			[global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object indString, 
			[global::System.Runtime.InteropServices.InAttribute()] bool bDumpGui);
		
		/// <summary>
		/// The numbered names do not follow DispId order: Int4 is 4, Int1 is 7, Int2 is 18, Int3 is
		/// 19 and Int5 is 22. Match calls by DispId, not by the suffix. Int4 takes no arguments and
		/// returns nothing, so the signature says nothing more about it.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(4)]
		public virtual extern void Int4();
		
		/// <summary>
		/// HideCaption (5), HideFootnote (6) and HideTitle (8) are separate parameterless members,
		/// as are ShowCaption (20), ShowFootnote (21) and ShowTitle (23). No argument names a
		/// target, so any target is decided inside the COM object.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(5)]
		public virtual extern void HideCaption();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(6)]
		public virtual extern void HideFootnote();
		
		/// <summary>
		/// DispId 7, with no arguments and no result; its effect cannot be read from this
		/// declaration.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(7)]
		public virtual extern void Int1();
		
		/// <summary>
		/// Returns nothing, so the caller cannot learn from this call whether anything changed;
		/// reading state back needs one of the getters further down.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(8)]
		public virtual extern void HideTitle();
		
		/// <summary>
		/// text is marshalled as a BSTR, so the runtime allocates a COM string copy for the
		/// duration of the call and frees it afterwards. A managed null arrives on the COM side as
		/// a null BSTR.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(9)]
		public virtual extern void InsertFootnote([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string text);
		
		/// <summary>
		/// DispIds 10 to 15 are the six Select members, each without arguments or result. Whatever
		/// they select is held by the COM object, not returned to managed code.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(10)]
		public virtual extern void SelectAllFootnotes();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(11)]
		public virtual extern void SelectCaption();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(12)]
		public virtual extern void SelectCorner();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(13)]
		public virtual extern void SelectTable();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(14)]
		public virtual extern void SelectTableBody();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(15)]
		public virtual extern void SelectTitle();
		
		/// <summary>
		/// ShowAll (16) and ShowAllFootnotes (17) take no arguments, unlike ShowWindow (24), which
		/// takes a bool.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(16)]
		public virtual extern void ShowAll();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(17)]
		public virtual extern void ShowAllFootnotes();
		
		/// <summary>
		/// Int2 and Int3 hold the consecutive DispIds 18 and 19 and share the same empty signature,
		/// so only the DispId tells them apart on the COM side.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(18)]
		public virtual extern void Int2();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(19)]
		public virtual extern void Int3();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(20)]
		public virtual extern void ShowCaption();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(21)]
		public virtual extern void ShowFootnote();
		
		/// <summary>
		/// Int5 is the only numbered member with an argument: one string marshalled as BSTR, the
		/// same way as InsertFootnote's text, under DispId 22.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(22)]
		public virtual extern void Int5([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string text);
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(23)]
		public virtual extern void ShowTitle();
		
		/// <summary>
		/// bShow crosses as VARIANT_BOOL under the COM default marshalling, so ShowWindow(true)
		/// sends -1 and ShowWindow(false) sends 0.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(24)]
		public virtual extern void ShowWindow([global::System.Runtime.InteropServices.InAttribute()] bool bShow);
		
		/// <summary>
		/// DispId 68 is the highest number in this class yet is declared after 24; the attribute,
		/// not the position, identifies the member. ComAliasName keeps the type-library alias
		/// SpssIGraphElementType visible on enGraphType. Both enums pass as their underlying
		/// integer values, and bSelCellsOnly passes as a VARIANT_BOOL.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(68)]
		public virtual extern void CreateChart(
			[global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("SPSSGCTLLib.SpssIGraphElementType")] global::SPSSGCTLLib.SpssIGraphElementType enGraphType, 
			[global::System.Runtime.InteropServices.InAttribute()] global::spsspvt.SpssGraphTypeInfo enGraphSubType, 
			[global::System.Runtime.InteropServices.InAttribute()] bool bSelCellsOnly);
		
		/// <summary>
		/// SpecialName marks get_/set_ methods as property accessors. Both CaptionText accessors
		/// carry DispId 25, so COM sees one property with a get and a put. The returned BSTR is
		/// converted into a new managed string, and the marshaller frees the COM copy.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(25)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string get_CaptionText();
		
		/// <summary>
		/// Although named retval, this parameter is an input. It is passed by value as a BSTR, so
		/// the caller's string variable is not replaced by the call.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(25)]
		public virtual extern void set_CaptionText([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string retval);
		
		/// <summary>
		/// Height is a read-write int property: get_Height and set_Height both use DispId 26. The
		/// units are not fixed by this declaration.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(26)]
		public virtual extern int get_Height();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(26)]
		public virtual extern void set_Height([global::System.Runtime.InteropServices.InAttribute()] int retval);
		
		/// <summary>
		/// TitleText (DispId 27) reads exactly like CaptionText, but its setter differs in how the
		/// value is passed.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(27)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string get_TitleText();
		
		/// <summary>
		/// Unlike set_CaptionText, the value is declared ref, so a C# caller must pass a variable,
		/// as in set_TitleText(ref s). The marshaller passes a pointer to a BSTR, and the In
		/// attribute limits marshalling to the inbound direction.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(27)]
		public virtual extern void set_TitleText([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string retval);
		
		/// <summary>
		/// Width (DispId 28) mirrors Height: an int with both a getter and a setter.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(28)]
		public virtual extern int get_Width();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(28)]
		public virtual extern void set_Width([global::System.Runtime.InteropServices.InAttribute()] int retval);
		
		/// <summary>
		/// Every DispId from 29 to 48 except 38 declares only a set_ accessor. Managed code can
		/// therefore assign BackgroundColor and the others but cannot read them back through this
		/// class. p0 is a plain int with no range check on this side.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(29)]
		public virtual extern void set_BackgroundColor([global::System.Runtime.InteropServices.InAttribute()] int p0);
		
		/// <summary>
		/// BottomMargin (30), LeftMargin (37), RightMargin (39) and TopMargin (47) are four
		/// separate int setters, so setting all four margins costs four COM calls.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(30)]
		public virtual extern void set_BottomMargin([global::System.Runtime.InteropServices.InAttribute()] int p0);
		
		/// <summary>
		/// A string setter marshalled as BSTR. CornerText, TextFont (42) and TableLook (65) are the
		/// only write-only string properties in this class.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(31)]
		public virtual extern void set_CornerText([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p0);
		
		/// <summary>
		/// Takes a single int rather than a list, so one value is passed per call.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(32)]
		public virtual extern void set_DataCellWidths([global::System.Runtime.InteropServices.InAttribute()] int p0);
		
		/// <summary>
		/// Enum setters (FootnoteMarkers, HAlign, VAlign, TextStyle) pass the enum's underlying
		/// integer. A cast integer outside the enum's defined members still compiles and reaches
		/// the COM object, because this wrapper checks nothing.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(33)]
		public virtual extern void set_FootnoteMarkers([global::System.Runtime.InteropServices.InAttribute()] global::spsspvt.SpssFootnoteMarkerTypes p0);
		
		/// <summary>
		/// ForegroundColor (34), BackgroundColor (29) and TextColor (41) each take a bare int; no
		/// type here constrains its range or layout.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(34)]
		public virtual extern void set_ForegroundColor([global::System.Runtime.InteropServices.InAttribute()] int p0);
		
		/// <summary>
		/// HAlign (35) and VAlign (48) take distinct enum types, so the compiler rejects passing a
		/// vertical value as horizontal unless it is cast.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(35)]
		public virtual extern void set_HAlign([global::System.Runtime.InteropServices.InAttribute()] global::spsspvt.SpssHAlignTypes p0);
		
		/// <summary>
		/// An int with no range check here, so a negative count is passed through to the COM object
		/// unchanged.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(36)]
		public virtual extern void set_HDecDigits([global::System.Runtime.InteropServices.InAttribute()] int p0);
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(37)]
		public virtual extern void set_LeftMargin([global::System.Runtime.InteropServices.InAttribute()] int p0);
		
		/// <summary>
		/// The one member in the 29 to 48 run without SpecialName. It is an ordinary method with
		/// two arguments, a BSTR format and an int count, rather than a property setter, so it is
		/// called as NumericFormat(fmt, n).
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(38)]
		public virtual extern void NumericFormat(
			[global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string format, 
			[global::System.Runtime.InteropServices.InAttribute()] int numDecimals);
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(39)]
		public virtual extern void set_RightMargin([global::System.Runtime.InteropServices.InAttribute()] int p0);
		
		/// <summary>
		/// Shading (40) takes an int like the colour setters, and like them it has no getter.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(40)]
		public virtual extern void set_Shading([global::System.Runtime.InteropServices.InAttribute()] int p0);
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(41)]
		public virtual extern void set_TextColor([global::System.Runtime.InteropServices.InAttribute()] int p0);
		
		/// <summary>
		/// The font name goes over as a BSTR copy; a managed null becomes a null BSTR.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(42)]
		public virtual extern void set_TextFont([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p0);
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(43)]
		public virtual extern void set_TextSize([global::System.Runtime.InteropServices.InAttribute()] int p0);
		
		/// <summary>
		/// TextHidden (44) and TextUnderlined (45) take bools marshalled as VARIANT_BOOL, where
		/// true is -1.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(44)]
		public virtual extern void set_TextHidden([global::System.Runtime.InteropServices.InAttribute()] bool p0);
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(45)]
		public virtual extern void set_TextUnderlined([global::System.Runtime.InteropServices.InAttribute()] bool p0);
		
		/// <summary>
		/// TextStyle (46) takes a SpssTextStyleTypes value, passed as its integer like the other
		/// enum setters.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(46)]
		public virtual extern void set_TextStyle([global::System.Runtime.InteropServices.InAttribute()] global::spsspvt.SpssTextStyleTypes p0);
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(47)]
		public virtual extern void set_TopMargin([global::System.Runtime.InteropServices.InAttribute()] int p0);
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(48)]
		public virtual extern void set_VAlign([global::System.Runtime.InteropServices.InAttribute()] global::spsspvt.SpssVAlignTypes p0);
		
		/// <summary>
		/// DispIds 49 to 54 return other COM objects. MarshalAs Interface means the returned
		/// pointer is wrapped in a runtime callable wrapper typed by the declared interface. That
		/// COM object lives until the wrapper is collected or released with
		/// Marshal.ReleaseComObject. A null interface pointer comes back as a null reference.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(49)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern global::spsspvt.ISpssDataCells DataCellArray();
		
		/// <summary>
		/// Row labels (50) and column labels (51) share the ISpssLabels type, so code written
		/// against one also compiles against the other. Layer labels (52) use their own
		/// ISpssLayerLabels type.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(50)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern global::spsspvt.ISpssLabels RowLabelArray();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(51)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern global::spsspvt.ISpssLabels ColumnLabelArray();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(52)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern global::spsspvt.ISpssLayerLabels LayerLabelArray();
		
		/// <summary>
		/// Returns an ISpssPivotMgr wrapper; check it for null before use, since a null pointer
		/// from COM maps to null.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(53)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern global::spsspvt.ISpssPivotMgr PivotManager();
		
		/// <summary>
		/// Returns an ISpssFootnotes wrapper under DispId 54, the last of the object-returning
		/// members.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(54)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern global::spsspvt.ISpssFootnotes FootnotesArray();
		
		/// <summary>
		/// Group (55) and Ungroup (56) take no arguments, so any operand comes from state inside
		/// the COM object.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(55)]
		public virtual extern void Group();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(56)]
		public virtual extern void Ungroup();
		
		/// <summary>
		/// RotateColumnLabels is a read-write bool property: both accessors use DispId 57. The
		/// getter's result and the setter's argument are VARIANT_BOOL under the default
		/// marshalling.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(57)]
		public virtual extern bool get_RotateColumnLabels();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(57)]
		public virtual extern void set_RotateColumnLabels([global::System.Runtime.InteropServices.InAttribute()] bool bRotate);
		
		/// <summary>
		/// RotateRowLabels works the same way as the column variant, under DispId 58.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(58)]
		public virtual extern bool get_RotateRowLabels();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(58)]
		public virtual extern void set_RotateRowLabels([global::System.Runtime.InteropServices.InAttribute()] bool bRotate);
		
		/// <summary>
		/// pData is passed as an IUnknown pointer. Any managed object may be given, and the runtime
		/// hands COM either the object's existing COM identity or a COM callable wrapper created
		/// for it.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(59)]
		public virtual extern void SetItemData([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pData);
		
		/// <summary>
		/// WidowOrphanLines is an int property read and written under DispId 60.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(60)]
		public virtual extern int get_WidowOrphanLines();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(60)]
		public virtual extern void set_WidowOrphanLines([global::System.Runtime.InteropServices.InAttribute()] int retval);
		
		/// <summary>
		/// WriteControlData (61) and ReadControlData (62) each take one BSTR named text and return
		/// nothing.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(61)]
		public virtual extern void WriteControlData([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string text);
		
		/// <summary>
		/// Despite its name, this signature returns no data to the caller; the string goes in only,
		/// and any result stays inside the COM object.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(62)]
		public virtual extern void ReadControlData([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string text);
		
		/// <summary>
		/// DataFile (DispId 63) has a getter that converts the returned BSTR to a new managed
		/// string. Its setter below takes a ref string with In, like set_TitleText.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(63)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string get_DataFile();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(63)]
		public virtual extern void set_DataFile([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string retval);
		
		/// <summary>
		/// UpdateScreen is a read-write bool property under DispId 64, marshalled as VARIANT_BOOL
		/// in both directions.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(64)]
		public virtual extern bool get_UpdateScreen();
		
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(64)]
		public virtual extern void set_UpdateScreen([global::System.Runtime.InteropServices.InAttribute()] bool updateStatus);
		
		/// <summary>
		/// TableLook (65) is write-only: the name string goes in as a BSTR, and no getter is
		/// declared.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(65)]
		public virtual extern void set_TableLook([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p0);
		
		/// <summary>
		/// The three dimension arguments are VARIANTs, so scalars or arrays may be passed; for
		/// example, a managed int[] becomes a SAFEARRAY of 4-byte integers inside the VARIANT, and
		/// null becomes an empty VARIANT. The VARIANT_BOOL result is converted to a managed true or
		/// false.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(66)]
		public virtual extern bool InsertCategories(
			[global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object rowDims, 
			[global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object colDims, 
			[global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object layerDims);
		
		/// <summary>
		/// HelpID is read-only: only a getter is declared for DispId 67.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(67)]
		public virtual extern int get_HelpID();
		
		/// <summary>
		/// Event accessor for RequestGraph, which C# += on the event interface calls. Adding a
		/// handler makes the runtime connect a sink for the source interface named in
		/// ComSourceInterfaces to the COM object, so the handler runs when the COM object raises
		/// the event. Unlike the property accessors, it carries no DispId.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void add_RequestGraph([global::System.Runtime.InteropServices.InAttribute()] global::beldeTo._DSpsspvtEvents_RequestGraphEventHandler eventDelegate);
		
		/// <summary>
		/// Removal matches handlers by delegate equality, so pass the delegate that was added. A
		/// fresh lambda with the same body is a different delegate and does not match.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void remove_RequestGraph([global::System.Runtime.InteropServices.InAttribute()] global::beldeTo._DSpsspvtEvents_RequestGraphEventHandler eventDelegate);
	}

	/// <summary>
	/// Wraps a second creatable COM class with its own Guid. It is created the same way through
	/// new, but it declares no event source. It implements spssrtf.IXSpssrtf and beldeTo.RtfDoc16,
	/// and holds two string properties, Text and RTFText.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImportAttribute()]
	[global::System.Runtime.InteropServices.GuidAttribute("C350D153-91C1-4058-9632-9AF558DCC7A5")]
	[global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	[global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	public class RtfDoc16Class : global::spssrtf.IXSpssrtf, global::beldeTo.RtfDoc16
	{
		/// <summary>
		/// DumpText takes the same two VARIANT arguments as DumpTable on the pivot class, but
		/// without the bool flag. DispIds restart at 1 because dispatch numbers belong to each
		/// class's own interfaces.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1)]
		public virtual extern void DumpText(
			[global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object fileName, 
			[global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object indString);
		
		/// <summary>
		/// Text is read and written under DispId 2; the getter returns a new managed string
		/// converted from the BSTR.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(2)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string get_Text();
		
		/// <summary>
		/// The value is passed by value, not by ref, unlike set_TitleText and set_DataFile on the
		/// pivot class, so a literal can be passed directly.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(2)]
		public virtual extern void set_Text([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string retval);
		
		/// <summary>
		/// RTFText is a separate property under DispId 3, with the same BSTR marshalling as Text.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(3)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string get_RTFText();
		
		/// <summary>
		/// Setting RTFText and setting Text are separate COM calls; nothing in this wrapper keeps
		/// the two values in step.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialNameAttribute()]
		[global::System.Runtime.InteropServices.DispIdAttribute(3)]
		public virtual extern void set_RTFText([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string retval);
	}

	/// <summary>
	/// Wraps a third creatable COM class, implementing ISpssScriptContext and SpssScriptContext16.
	/// It exposes three parameterless methods: two return spsswin interface wrappers and one
	/// returns an int.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImportAttribute()]
	[global::System.Runtime.InteropServices.GuidAttribute("40F42DFB-66A0-496E-9412-26C3A1AD44ED")]
	[global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	[global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	public class SpssScriptContext16Class : global::beldeTo.ISpssScriptContext, global::beldeTo.SpssScriptContext16
	{
		/// <summary>
		/// Returns an ISpssOutputDoc wrapper under DispId 1; a null pointer from COM comes back as
		/// null.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern global::spsswin.ISpssOutputDoc GetOutputDoc();
		
		/// <summary>
		/// Returns an ISpssItem wrapper under DispId 2; like the other interface returns, it may be
		/// null.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(2)]
		[return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern global::spsswin.ISpssItem GetOutputItem();
		
		/// <summary>
		/// A plain int result with no marshalling attribute. The index base, and the value returned
		/// when there is no item, are decided by the COM object, not here.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(3)]
		public virtual extern int GetOutputItemIndex();
	}
}

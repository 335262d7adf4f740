/*
 * Declares COM interop types so managed code can drive a graph control and script context held by
 * native components. ISpssIGraph16Class is a ComImport class: each method and accessor is an
 * extern InternalCall stub that the runtime forwards to the native object identified by the class
 * GUID, using the DispId shown on each member. Its add_ and remove_ methods wire .NET delegates to
 * the control's COM event source. ISpssScriptContext is a dual interface returning the current
 * output document, item and item index. The empty interfaces at the end add no members and only
 * rename existing library interfaces.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
    
namespace beldeTo {
	#pragma warning disable 1591

	#region ISpssIGraph16Class
	/// <summary>
	/// Because of ComImport, creating this class with new instantiates the COM coclass with this
	/// GUID rather than a managed object, and ClassInterfaceType.None exposes only the listed
	/// interfaces to COM. ComSourceInterfaces names the event interface whose events the
	/// add_/remove_ pairs below connect to. ISpssIGraph16 derives from ISPSSGraphCtrl, so one set
	/// of members satisfies both interfaces.
	/// </summary>
	[ComImport,  Guid("574FFD07-F659-4BC1-94D5-6A4D95AC475C"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("SPSSGCTLLib._DSPSSGCtlEvents, Interop.SPSSGCTLLib, Version=7.13.0.0, Culture=neutral, PublicKeyToken=null\0\0")]
	public class ISpssIGraph16Class : SPSSGCTLLib.ISPSSGraphCtrl, ISpssIGraph16, _DSPSSGCtlEvents_Event {
		 
		/// <summary>
		/// DispId -552 is the dispatch ID OLE reserves for an ActiveX control's about box.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-552), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern void AboutBox();

		/// <summary>
		/// The argument is marshaled as a raw IUnknown pointer, so any COM object can be passed,
		/// and the control decides what it accepts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern void SetItemData([In, MarshalAs(UnmanagedType.IUnknown)] object pData);

		/// <summary>
		/// The result arrives as a VARIANT and is unpacked into a boxed object, so callers must
		/// cast it to whatever array type the control returns.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern void GetGDSIDs([MarshalAs(UnmanagedType.Struct)] out object pIDArray);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(5), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern void SetSerializationMode([In] int serializationMode);

		/// <summary>
		/// The BStr is passed by reference, so the control can replace the caller's string, and the
		/// caller reads the descriptor from that variable after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(6), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern void GetDataSetDescriptor([In, MarshalAs(UnmanagedType.BStr)] ref string pDescriptor);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(9), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern void UpdateDataState();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(11), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern void SwitchToInlineNextStore();

		/// <summary>
		/// FRestricted together with FHidden marks this member in the type library as not for
		/// late-bound scripting callers, though this early-bound class can still call it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(56), TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted)]
		public virtual extern void SetModified([In] bool bFlag);

		/// <summary>
		/// ComAliasName keeps the type library's enum name so the enum value is marshaled under
		/// that name.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(57), TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted)]
		public virtual extern void SetSerializationEvent([In, ComAliasName("SPSSGCTLLib.SpssIGraphSerializationEvent")] SPSSGCTLLib.SpssIGraphSerializationEvent bFlag);

		/// <summary>
		/// All three strings are passed by reference as BStr, so any of them may be changed by the
		/// control on return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern void SelectChartItems([In, MarshalAs(UnmanagedType.BStr)] ref string pElement, [In, MarshalAs(UnmanagedType.BStr)] ref string pItem, [In, MarshalAs(UnmanagedType.BStr)] ref string pCriteria);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(4), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern void ShowItemProperties();

		/// <summary>
		/// Sizes the export with an explicit xPoints by yPoints pair, whereas ExportChartPercent
		/// scales by a single percent value; the file name and type are by-reference strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
		public virtual extern void ExportChart([In, MarshalAs(UnmanagedType.BStr)] ref string fname, [In, MarshalAs(UnmanagedType.BStr)] ref string fExportType, [In] int xPoints, [In] int yPoints, [In] bool showStatusDlg, [In] bool useTranslation);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
		public virtual extern void ExportChartPercent([In, MarshalAs(UnmanagedType.BStr)] ref string fname, [In, MarshalAs(UnmanagedType.BStr)] ref string fExportType, [In] int percent, [In] bool showStatusDlg, [In] bool useTranslation);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
		public virtual extern void Redraw();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphText GetTitle();

		/// <summary>
		/// Unlike the Title property, which exchanges plain text, this returns a text object
		/// interface for further formatting.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(14), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphText SetTitle([In, MarshalAs(UnmanagedType.BStr)] string pText);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(15)]
		public virtual extern void DeleteTitle();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(16)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphText GetSubtitle();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(17), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphText SetSubtitle([In, MarshalAs(UnmanagedType.BStr)] string pText);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(18)]
		public virtual extern void DeleteSubtitle();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(19)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphText GetCaption();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(20), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphText SetCaption([In, MarshalAs(UnmanagedType.BStr)] string pText);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(21)]
		public virtual extern void DeleteCaption();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(24)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphDataRegion GetDataRegion();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(25)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphPanels GetPanels();

		/// <summary>
		/// The axis fetched depends on the SpssAxisType value passed, and the result is a COM
		/// interface pointer wrapped in a runtime callable wrapper.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(26)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphAxis GetAxis([In, ComAliasName("SPSSGCTLLib.SpssAxisType")] SPSSGCTLLib.SpssAxisType axisType);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(27)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphLegend GetLegend([In, ComAliasName("SPSSGCTLLib.SpssIGraphLegendType")] SPSSGCTLLib.SpssIGraphLegendType legendType);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(28)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphElement GetElement([In, ComAliasName("SPSSGCTLLib.SpssIGraphElementType")] SPSSGCTLLib.SpssIGraphElementType elementType);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(29)]
		public virtual extern void InsertElement([In, ComAliasName("SPSSGCTLLib.SpssIGraphElementType")] SPSSGCTLLib.SpssIGraphElementType elemType);

		/// <summary>
		/// Instance is a 16-bit short, selecting which element of the given type to delete when
		/// more than one exists.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(30)]
		public virtual extern void DeleteElement([In, ComAliasName("SPSSGCTLLib.SpssIGraphElementType")] SPSSGCTLLib.SpssIGraphElementType elemType, [In] short Instance);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(42)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphVariablesMgr VariablesMgr();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(44), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SPSSGCTLLib.ISpssIGraphWarnings Warnings();

		/// <summary>
		/// Returns the control's own report of its state as a boolean.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(45)]
		public virtual extern bool IsDeadChart();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(46)]
		public virtual extern void DumpText([In, MarshalAs(UnmanagedType.BStr)] ref string fname);

		/// <summary>
		/// Both accessors share DispId 50, so reading and writing go through the same dispatch
		/// member as a property get and put.
		/// </summary>
		[DispId(50)]
		public virtual extern SPSSGCTLLib.SpssIGraphCoordSys CoordinateSystem {
			[MethodImpl(MethodImplOptions.InternalCall), DispId(50)]
			[return: ComAliasName("SPSSGCTLLib.SpssIGraphCoordSys")]
			get;
			[MethodImpl(MethodImplOptions.InternalCall), DispId(50)]
			[param: In]
			[param: ComAliasName("SPSSGCTLLib.SpssIGraphCoordSys")]
			set; }

		[DispId(51)]
		public virtual extern bool Stacked100Percent {
			[MethodImpl(MethodImplOptions.InternalCall), DispId(51)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall), DispId(51)]
			[param: In]
			set; }

		/// <summary>
		/// Read-only: only a getter is declared, so assigning to Elements will not compile.
		/// </summary>
		[DispId(52)]
		public virtual extern SPSSGCTLLib.ISpssIGraphElements Elements {
			[MethodImpl(MethodImplOptions.InternalCall), DispId(52)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get; }

		/// <summary>
		/// Title, Subtitle and Caption mirror the Get/Set/Delete method triples but carry only
		/// strings, marshaled as BStr in both directions.
		/// </summary>
		[DispId(53)]
		public virtual extern string Title {
			[MethodImpl(MethodImplOptions.InternalCall), DispId(53)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall), DispId(53)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set; }

		[DispId(54)]
		public virtual extern string Subtitle {
			[MethodImpl(MethodImplOptions.InternalCall), DispId(54)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall), DispId(54)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set; }

		[DispId(55)]
		public virtual extern string Caption {
			[MethodImpl(MethodImplOptions.InternalCall), DispId(55)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall), DispId(55)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set; }

		/// <summary>
		/// Takes two plain ints identifying a dataset by originator and sequence.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(58), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern void SetActiveDataset([In] int originator, [In] int sequence);

		/// <summary>
		/// These extern add_/remove_ pairs implement the event interface; each registers or
		/// unregisters one delegate with the control's connection point for that event.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void add_InitializationDone([In] _DSPSSGCtlEvents_InitializationDoneEventHandler eventDelegate);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void remove_InitializationDone([In] _DSPSSGCtlEvents_InitializationDoneEventHandler eventDelegate);

		/// <summary>
		/// A handler removed with remove_DataHasDetached must be the same delegate instance that
		/// was added, or it stays registered.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void add_DataHasDetached([In] _DSPSSGCtlEvents_DataHasDetachedEventHandler eventDelegate);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void remove_DataHasDetached([In] _DSPSSGCtlEvents_DataHasDetachedEventHandler eventDelegate);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void add_NewSize([In] _DSPSSGCtlEvents_NewSizeEventHandler eventDelegate);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void remove_NewSize([In] _DSPSSGCtlEvents_NewSizeEventHandler eventDelegate);
	}
	#endregion

	#region ISpssScriptContext interface
	/// <summary>
	/// The interface is dual and non-extensible, so it can be called through its vtable or through
	/// IDispatch, and callers cannot add members at run time.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible), Guid("9D36291B-EEAA-4BE8-8F2D-963DE86E8026")]
	public interface ISpssScriptContext {
		/// <summary>
		/// Returns the output document interface; GetOutputItem and GetOutputItemIndex then
		/// describe a single item in it.
		/// </summary>
		[DispId(1)]
		[return: MarshalAs(UnmanagedType.Interface)]
		spsswin.ISpssOutputDoc GetOutputDoc();
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		spsswin.ISpssItem GetOutputItem();
		/// <summary>
		/// Returns the item's index as a plain int instead of an interface.
		/// </summary>
		[DispId(3)]
		int GetOutputItemIndex();
	}
	#endregion

	#region class interfaces
	/// <summary>
	/// Each of these interfaces adds no members; it only gives an existing library interface a name
	/// in this namespace, so casting a COM object to one behaves the same as casting to its base.
	/// </summary>
	public interface Application16 : spsswin.ISpssApp { }
	public interface PivotTable16 : spsspvt.ISpssPivotTable { }
	public interface RtfDoc16 : spssrtf.IXSpssrtf { }
	public interface SpssScriptContext16 : ISpssScriptContext { }
	public interface FensaraServer16 : spsswin.IFensaraServer { }
	public interface FensaraServers16 : spsswin.IFensaraServers { }
	public interface TreeModelControl16 : TreeModelLib.ITreeModel { }
	public interface VisChartControl16 : VISCHARTLib.IVisChartControl { }
	/// <summary>
	/// ISpssIGraph16Class implements this, which is why its members are declared once yet satisfy
	/// both this interface and ISPSSGraphCtrl.
	/// </summary>
	public interface ISpssIGraph16 : SPSSGCTLLib.ISPSSGraphCtrl { }
	#endregion
}

/*
 * Declares COM classes for server, server-list, tree-model and chart objects, plus the delegates
 * and event interfaces through which managed code subscribes to two COM event sources. Each class
 * is ComImport with a Guid, so constructing one with new makes the runtime create the COM object
 * registered under that CLSID. Every method is extern InternalCall, so the runtime forwards each
 * call to that object instead of running a managed body. No member sets PreserveSig, so a failure
 * HRESULT from the object surfaces as an exception from the call. The two *_Event interfaces link
 * subscription to the event provider classes, whose Finalize later unadvises the sinks.
 */
namespace beldeTo
{
    /// <summary>
    /// Wraps a server COM object; the DispId on each member is the dispatch id used when the object
    /// is reached through IDispatch.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.Guid("E46D782E-C9A8-4A79-83BC-5CECFD2B9BE3")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class FensaraServer16Class : global::spsswin.IFensaraServer, FensaraServer16
    {
        /// <summary>
        /// get_Location and set_Location share DispId 1 because COM exposes a property as a get and
        /// put pair under one id; the value crosses as a BSTR, which the marshaller converts to and
        /// from a managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Location();
        /// <summary>
        /// Put side of the Location property; the string is passed in only.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void set_Location([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string retval);
        /// <summary>
        /// Connect returns the server's answer as a bool; userID and password cross as in-only
        /// BSTRs, and nDecryptMeth is passed through unchanged as a 16-bit short.
        /// </summary>
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool Connect([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string userID, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string password, [System.Runtime.InteropServices.In] short nDecryptMeth);
        /// <summary>
        /// Disconnect takes no arguments and returns nothing, so a failure can only show up as an
        /// exception from the call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Disconnect();
    }
    /// <summary>
    /// Wraps a COM object that holds server urls and hands back entries through First and Next.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.Guid("7500DD0A-8D97-4B36-829C-06D687112BCF")]
    public class FensaraServers16Class : global::spsswin.IFensaraServers, FensaraServers16
    {
        /// <summary>
        /// Add and Remove each send one url string to the COM object and return nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Add([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string url);
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Remove([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string url);
        /// <summary>
        /// First returns an object marshalled as IDispatch, so managed callers receive it typed as
        /// object and need a cast to a known interface, or late binding, to use it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        public virtual extern object First();
        /// <summary>
        /// Next takes no argument, so any position it moves from lives inside the COM object rather
        /// than being passed in; its result is marshalled like First's.
        /// </summary>
        [System.Runtime.InteropServices.DispId(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        public virtual extern object Next();
    }
    /// <summary>
    /// Wraps the tree model COM object; PMML text can be set and read in UTF-16, UTF-8 and
    /// compressed UTF-8 forms, each carried as a BSTR string.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.Guid("2F66B1C0-7B3B-4072-8DD8-8439411CBB97")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TreeModelControl16Class : global::TreeModelLib.ITreeModel, TreeModelControl16
    {
        /// <summary>
        /// ExportImage takes a file name, a type passed as a raw int, and pixel sizes in x then y
        /// order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ExportImage([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string file, int type, int xPixels, int yPixels);
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetPMML_UTF16([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string xml);
        /// <summary>
        /// The getter hands back a managed string converted from the returned BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetPMML_UTF16();
        /// <summary>
        /// scaleImage is optional with a default of 1, which the C# compiler writes into each call
        /// site that omits it, so changing the default only affects code recompiled against it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetSize([System.Runtime.InteropServices.In] int width, [System.Runtime.InteropServices.In] int height, [System.Runtime.InteropServices.In] int scaleImage = 1);
        /// <summary>
        /// Width comes back through an out parameter rather than a return value, so callers must
        /// supply an int variable to receive it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void GetWidth([System.Runtime.InteropServices.Out] out int nWidth);
        /// <summary>
        /// Height is returned the same way as width, through an out int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void GetHeight([System.Runtime.InteropServices.Out] out int nHeight);
        /// <summary>
        /// FRestricted marks this member and the PMML members after it as restricted in the type
        /// library, which hides them from macro and scripting clients; managed callers can still
        /// call them directly.
        /// </summary>
        [System.Runtime.InteropServices.DispId(7)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetPMML_Display_Data(
          [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string displayXml);
        /// <summary>
        /// Display data is read back as a BSTR string, the counterpart of the setter above.
        /// </summary>
        [System.Runtime.InteropServices.DispId(8)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetPMML_Display_Data();
        /// <summary>
        /// Although named UTF8, this setter still takes a managed string marshalled as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(9)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        public virtual extern void SetPMML_UTF8([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string xml);
        [System.Runtime.InteropServices.DispId(10)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetPMML_UTF8();
        /// <summary>
        /// The marshaller treats the compressed text like any other string and converts it to a
        /// BSTR without changing its content.
        /// </summary>
        [System.Runtime.InteropServices.DispId(11)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        public virtual extern void SetPMML_UTF8_Compressed([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string xml);
        [System.Runtime.InteropServices.DispId(12)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetPMML_UTF8_Compressed();
        /// <summary>
        /// The bitmap handle comes back as a bare IntPtr aliased to wireHBITMAP, so the runtime
        /// neither wraps nor releases it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(13)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [return: System.Runtime.InteropServices.ComAliasName("TreeModelLib.wireHBITMAP")]
        public virtual extern System.IntPtr GetBitmapImage();
        /// <summary>
        /// nType is forwarded as a raw int; no enum limits its range on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispId(14)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        public virtual extern void SetTreeType([System.Runtime.InteropServices.In] int nType);
    }
    /// <summary>
    /// Wraps the chart COM object; the seven IFensaraChart members are declared twice, once as
    /// public virtual methods with DispIds and once as explicit implementations at the end of the
    /// class.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.Guid("06A99F99-A318-4F1B-A2AF-0E31B5F7B7CE")]
    public class VisChartControl16Class : global::VISCHARTLib.IVisChartControl, VisChartControl16, global::VISCHARTLib.IFensaraChart
    {
        /// <summary>
        /// Both the file name and the format name go to the server as in-only BSTRs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ExportChart([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string fileName, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string formatName);
        /// <summary>
        /// SetXML_UTF16 and GetXML_UTF16 pass the chart XML as BSTR strings, one in each direction.
        /// </summary>
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetXML_UTF16([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string xml);
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXML_UTF16();
        /// <summary>
        /// Here the third argument is named y and the fourth x, the reverse of the tree control's
        /// ExportImage, so a positional call written for one class should be checked against the
        /// other's parameter order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ExportImage([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string file, int type, int y, int x);
        /// <summary>
        /// Unlike the tree control's SetSize, this one has no scaleImage parameter.
        /// </summary>
        [System.Runtime.InteropServices.DispId(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetSize([System.Runtime.InteropServices.In] int width, [System.Runtime.InteropServices.In] int height);
        [System.Runtime.InteropServices.DispId(6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void GetWidth([System.Runtime.InteropServices.Out] out int nWidth);
        [System.Runtime.InteropServices.DispId(7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void GetHeight([System.Runtime.InteropServices.Out] out int nHeight);
        [System.Runtime.InteropServices.DispId(8)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetXML_UTF8([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string xml);
        [System.Runtime.InteropServices.DispId(9)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXML_UTF8();
        /// <summary>
        /// Same raw-handle return as the tree control's GetBitmapImage, here aliased to the chart
        /// library's wireHBITMAP.
        /// </summary>
        [System.Runtime.InteropServices.DispId(10)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.ComAliasName("VISCHARTLib.wireHBITMAP")]
        public virtual extern System.IntPtr GetBitmapImage();
        /// <summary>
        /// bState is an int, not a bool, so the server receives whatever integer the caller passes.
        /// </summary>
        [System.Runtime.InteropServices.DispId(11)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetDataSrcState([System.Runtime.InteropServices.In] int bState);
        /// <summary>
        /// The DispIds jump from 11 to 13 here; each id has to equal the one the server gives that
        /// member, so they are not renumbered to close the gap.
        /// </summary>
        [System.Runtime.InteropServices.DispId(13)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetXML_UTF8_Compressed([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string xml);
        [System.Runtime.InteropServices.DispId(14)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXML_UTF8_Compressed();
        /// <summary>
        /// Chart data has its own compressed string setter and getter, separate from the compressed
        /// chart XML above.
        /// </summary>
        [System.Runtime.InteropServices.DispId(15)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetData_UTF8_Compressed([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string data);
        [System.Runtime.InteropServices.DispId(16)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetData_UTF8_Compressed();
        /// <summary>
        /// The runtime passes a pointer to the referenced byte, not an array, so streamLen is the
        /// only length the server receives; to hand over a buffer, pass its first element by ref
        /// together with its length.
        /// </summary>
        [System.Runtime.InteropServices.DispId(17)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetDataStream([System.Runtime.InteropServices.In] ref byte pStream, [System.Runtime.InteropServices.In] uint streamLen);
        [System.Runtime.InteropServices.DispId(18)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern uint GetDataStreamPtr([System.Runtime.InteropServices.Out] System.IntPtr ppStream);
        /// <summary>
        /// A read-only property getter: DispId 19 has no setter here, and the result comes back as
        /// a raw int with no bool conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispId(19)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int get_IsOutOfMemory();
        /// <summary>
        /// A call made through an IFensaraChart reference lands on these explicit members, and the
        /// runtime forwards it to the object's IFensaraChart interface; a call on the class type
        /// uses the public members above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void global::VISCHARTLib.IFensaraChart.ExportChart([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string fileName, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string formatName);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void global::VISCHARTLib.IFensaraChart.SetXML_UTF16([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string xml);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string global::VISCHARTLib.IFensaraChart.GetXML_UTF16();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void global::VISCHARTLib.IFensaraChart.ExportImage([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string file, int type, int y, int x);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void global::VISCHARTLib.IFensaraChart.SetSize([System.Runtime.InteropServices.In] int width, [System.Runtime.InteropServices.In] int height);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void global::VISCHARTLib.IFensaraChart.GetWidth([System.Runtime.InteropServices.Out] out int nWidth);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void global::VISCHARTLib.IFensaraChart.GetHeight([System.Runtime.InteropServices.Out] out int nHeight);
    }
    /// <summary>
    /// These delegates mirror the event methods of the two COM source interfaces; ComVisible(false)
    /// keeps them out of what COM sees.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DSPSSGCtlEvents_InitializationDoneEventHandler(bool bSuccess);
    /// <summary>
    /// Width and Height arrive as ints from the graph control's NewSize event.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DSPSSGCtlEvents_NewSizeEventHandler(int Width, int Height);
    /// <summary>
    /// DataHasDetached carries no arguments.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DSPSSGCtlEvents_DataHasDetachedEventHandler();
    /// <summary>
    /// The pivot data arrives as a COM interface pointer marshalled to IPivotData, so the handler
    /// gets a runtime callable wrapper rather than a managed copy.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DSpsspvtEvents_RequestGraphEventHandler([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] global::spsspvt.IPivotData pPivotData);
    /// <summary>
    /// ComEventInterface pairs this interface with the COM source interface and the provider class;
    /// when handlers are added through it, the runtime creates a _DSPSSGCtlEvents_EventProvider,
    /// which advises the source through a connection point and calls the delegate when the event
    /// fires.
    /// </summary>
    [System.Runtime.InteropServices.ComEventInterface(typeof(global::SPSSGCTLLib._DSPSSGCtlEvents), typeof(_DSPSSGCtlEvents_EventProvider))]
    [System.Runtime.InteropServices.ComVisible(false)]
    public interface _DSPSSGCtlEvents_Event
    {
        /// <summary>
        /// Handlers are added and removed per event; the three pairs match the three methods of the
        /// source interface.
        /// </summary>
        void add_InitializationDone(_DSPSSGCtlEvents_InitializationDoneEventHandler eventDelegate);
        void remove_InitializationDone(_DSPSSGCtlEvents_InitializationDoneEventHandler eventDelegate);
        void add_DataHasDetached(_DSPSSGCtlEvents_DataHasDetachedEventHandler eventDelegate);
        void remove_DataHasDetached(_DSPSSGCtlEvents_DataHasDetachedEventHandler eventDelegate);
        void add_NewSize(_DSPSSGCtlEvents_NewSizeEventHandler eventDelegate);
        void remove_NewSize(_DSPSSGCtlEvents_NewSizeEventHandler eventDelegate);
    }
    /// <summary>
    /// Same pattern for the pivot table source, which has a single event.
    /// </summary>
    [System.Runtime.InteropServices.ComEventInterface(typeof(global::spsspvt._DSpsspvtEvents), typeof(_DSpsspvtEvents_EventProvider))]
    [System.Runtime.InteropServices.ComVisible(false)]
    public interface _DSpsspvtEvents_Event
    {
        /// <summary>
        /// RequestGraph handlers are added and removed here, with the connection managed by the
        /// provider named above.
        /// </summary>
        void add_RequestGraph(_DSpsspvtEvents_RequestGraphEventHandler eventDelegate);
        void remove_RequestGraph(_DSpsspvtEvents_RequestGraphEventHandler eventDelegate);
    }
}

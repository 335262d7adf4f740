/*
 * Declares a COM-imported class whose methods have no managed bodies. Each member is an extern
 * InternalCall method, so the runtime forwards the call to the COM object created for this class's
 * GUID. Callers reach it through the two interfaces it implements. Strings cross as BSTRs, and the
 * document-returning methods hand back further COM interfaces marshaled as interface pointers.
 * Each get_/set_ pair shares one DispId, which is how a COM property with read and write accessors
 * is expressed.
 */
namespace beldeTo
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// With ComImport and this Guid, new creates the COM object rather than a managed instance.
    /// FCanCreate marks the class as creatable. ClassInterfaceType.None generates no extra class
    /// interface, so only the implemented interfaces are exposed.
    /// </summary>
    [ComImport, Guid("9995B33E-E434-4879-80DC-8D8CB950AC6B"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class Application16Class : spsswin.ISpssApp, Application16
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssDocuments get_Documents();
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssOptions get_Options();
        /// <summary>
        /// DispId 20 here and on the setter below makes these the read and write halves of one
        /// property. The setter's parameter named retval carries the new value.
        /// </summary>
        [DispId(20), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_CurrentDirectory();
        [DispId(20), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_CurrentDirectory([MarshalAs(UnmanagedType.BStr), In] string retval);
        /// <summary>
        /// The same read/write property pattern, under DispId 21.
        /// </summary>
        [DispId(21), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_Alerts();
        [DispId(21), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_Alerts([In] bool retval);
        /// <summary>
        /// The Open* methods take a path as a BSTR and return the opened document as an interface
        /// pointer. The New* and GetDesignated* methods below take no arguments and return the same
        /// kinds of interfaces.
        /// </summary>
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssOutputDoc OpenOutputDoc([MarshalAs(UnmanagedType.BStr), In] string filePath);
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssSyntaxDoc OpenSyntaxDoc([MarshalAs(UnmanagedType.BStr), In] string filePath);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssDataDoc OpenDataDoc([MarshalAs(UnmanagedType.BStr), In] string filePath);
        [DispId(6), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssOutputDoc NewOutputDoc();
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssSyntaxDoc NewSyntaxDoc();
        [DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssDataDoc NewDataDoc();
        [DispId(9), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssOutputDoc GetDesignatedOutputDoc();
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssSyntaxDoc GetDesignatedSyntaxDoc();
        /// <summary>
        /// The text or file name and the bool flag are passed unchanged to the COM object, and what
        /// the flag does is decided there; ExecuteInclude below follows the same pattern.
        /// </summary>
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ExecuteCommands([MarshalAs(UnmanagedType.BStr), In] string commands, [In] bool bSync);
        [DispId(12), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ExecuteInclude([MarshalAs(UnmanagedType.BStr), In] string fileName, [In] bool bSync);
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsBusy();
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Quit();
        [DispId(15), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Interrupt();
        /// <summary>
        /// From here the DispIds are written in hex: 0x10 to 0x13 are 16 to 19, 0x16 to 0x19 are 22
        /// to 25, and 0x1b to 0x1d are 27 to 29.
        /// </summary>
        [DispId(0x10), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssInfo SpssInfo();
        [DispId(0x11), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool OpenDocument([MarshalAs(UnmanagedType.BStr), In] string filePath, [In] bool bMakeVisible);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x12)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetSPSSPath();
        /// <summary>
        /// This is an indexed property. Both accessors take the toolbar name and share DispId 0x13
        /// (19), and the setter adds the visibility flag as its last argument.
        /// </summary>
        [DispId(0x13), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ToolbarVisible([MarshalAs(UnmanagedType.BStr), In] string toolbarName);
        [DispId(0x13), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_ToolbarVisible([MarshalAs(UnmanagedType.BStr), In] string toolbarName, [In] bool retval);
        [DispId(0x16), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssDraftDoc OpenDraftDoc([MarshalAs(UnmanagedType.BStr), In] string filePath);
        [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssDraftDoc NewDraftDoc();
        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern spsswin.ISpssDraftDoc GetDesignatedDraftDoc();
        /// <summary>
        /// The index is passed as a plain 32-bit integer, and the result comes back as a BSTR.
        /// </summary>
        [DispId(0x19), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ScriptParameter([In] int index);
        [DispId(0x1b), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetSPSSVersion();
        [DispId(0x1c), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetSPSSOptions();
        [DispId(0x1d), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetOutputLanguage();
        /// <summary>
        /// DispId 30 is written in decimal, unlike the hex ids above, and differs from 0x1d (29).
        /// The four bool flags are positional, so callers must keep this argument order.
        /// </summary>
        [DispId(30), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ExecuteInsert([MarshalAs(UnmanagedType.BStr), In] string fileName, [In] bool syntaxBatch, [In] bool errorStop, [In] bool cd, [In] bool sync);
    }
}

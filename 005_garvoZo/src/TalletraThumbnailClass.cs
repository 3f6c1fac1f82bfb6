/*
 * Wraps a creatable COM control whose extern methods the runtime forwards by DispId to the native
 * object. The calls manage an indexed list of file names (add, insert, remove, clear, check state
 * and selection) and also set language, menu items and an HTTP upload target. ComSourceInterfaces
 * ties the class to _ITalletraThumbnailEvents, so handlers attached through
 * _ITalletraThumbnailEvents_Event receive the control's events.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace garvoZo
{
    // Imported Coclass: TalletraThumbnail
    [ComImport()]
    [Guid("B5535A1B-D25B-4B3C-854F-94B12E284A4E")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FControl | TypeLibTypeFlags.FCanCreate)]
    [ComSourceInterfaces("garvoZo._ITalletraThumbnailEvents\0\0")]
    public class TalletraThumbnailClass : ITalletraThumbnail, TalletraThumbnail, _ITalletraThumbnailEvents_Event
    {
        // Methods
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetThumbnail();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        public virtual extern bool Add([In] [MarshalAs(UnmanagedType.BStr)] string fileName);

        /// <summary>
        /// pos is passed as a plain int with no managed range check, so the native object decides
        /// what a position past GetCount does.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern bool Insert([In] [MarshalAs(UnmanagedType.BStr)] string fileName, [In] int pos);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern bool Remove([In] int idx, [In] bool bDel);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern bool Clear([In] bool bDel);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        public virtual extern int GetCount();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetFileName([In] int idx);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(8)]
        public virtual extern int GetSelected();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        public virtual extern bool SetLanguage([In] int langId);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        public virtual extern bool SetMenuItem([In] int menuId, [In] int flag);

        /// <summary>
        /// As with every idx method here, nothing bounds idx against GetCount before the call
        /// leaves managed code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        public virtual extern bool GetCheck([In] int idx);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(12)]
        public virtual extern bool SetCheck([In] int idx, [In] bool bCheck);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(13)]
        public virtual extern bool HttpUploadCheckImage([In] [MarshalAs(UnmanagedType.BStr)] string serverAddress, [In] int flag);

        /// <summary>
        /// The server information comes back as a BSTR that is copied into a managed string, and
        /// nothing here parses it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(14)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetHttpServerInfo();
    }
}

/*
 * Declares a managed wrapper for a COM coclass. Constructing TalletraTemplClass has COM create the
 * object registered under the class GUID. Each method is an extern stub that the runtime forwards
 * to that object, so no logic runs in managed code. The signatures expose named fields addressed
 * by an int index, each with an int type, a float rectangle and a string result, along with name,
 * id, data and save calls on the whole object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace garvoZo
{
    // Imported Coclass: TalletraTempl
    [ComImport()]
    [Guid("6DE227A8-CA19-4743-ACEC-979E5A4A09F9")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TalletraTemplClass : ITalletraTempl, TalletraTempl
    {
        // Methods
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern bool Destroy();

        /// <summary>
        /// A string returned as a BSTR is copied into a managed string by the marshaller, which
        /// then frees the native BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetName();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetId();

        /// <summary>
        /// The four floats arrive in left, top, right, bottom order, matching the names of the four
        /// GetFieldRect getters that take an index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern bool AppendField([In] [MarshalAs(UnmanagedType.BStr)] string fieldName,
            [In] int type, [In] float left, [In] float top, [In] float right, [In] float bottom);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern int GetFieldCount();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        public virtual extern bool ClearField();

        /// <summary>
        /// No managed code checks idx against GetFieldCount, and the same holds for every method
        /// here that takes idx, so the COM object alone decides what an out-of-range index does.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetFieldName([In] int idx);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(8)]
        public virtual extern float GetFieldRectLeft([In] int idx);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        public virtual extern float GetFieldRectTop([In] int idx);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        public virtual extern float GetFieldRectRight([In] int idx);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        public virtual extern float GetFieldRectBottom([In] int idx);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(12)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetFieldResult([In] int idx);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(13)]
        public virtual extern bool SetFieldResult([In] int idx, [In] [MarshalAs(UnmanagedType.BStr)] string res);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(14)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetData([In] int flag);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(15)]
        public virtual extern bool Save([In] [MarshalAs(UnmanagedType.BStr)] string fileName, [In] int flag);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(16)]
        public virtual extern int GetFieldType([In] int idx);
    }
}

/*
 * Declares a creatable COM object whose extern methods the runtime forwards by DispId to the
 * native instance. Its calls take a file name, microphone index, frame rate, compression mode and
 * frame size, along with watermark settings and video sources. Start, pause and stop calls drive
 * it, and VideoCapGetState reports an int state. The wrapper keeps no fields and enforces no call
 * order, so any sequencing rules belong to the native object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace garvoZo
{
    // Imported Coclass: TalletraVideoCap
    [ComImport()]
    [Guid("5E155920-EF13-4C5B-A225-DB6AD2866A89")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TalletraVideoCapClass : ITalletraVideoCap, TalletraVideoCap
    {
        // Methods
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern bool Destroy();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        public virtual extern bool VideoCapPreCap([In] [MarshalAs(UnmanagedType.BStr)] string fileName,
            [In] int micIndex, [In] int frameRate, [In] int compressMode, [In] int width, [In] int heigth);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern bool VideoCapStart();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern bool VideoCapStop();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern bool VideoCapPause();

        /// <summary>
        /// Every watermark setting, including the image path, the text and its font face, weight,
        /// height and italic flag, is passed through unchanged. color is a plain int here, with no
        /// OLE_COLOR alias.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        public virtual extern bool VideoCapSetWatermark([In] int Watermark, [In] int AddTime, [In] int mode,
            [In] int pos, [In] int alpha, [In] [MarshalAs(UnmanagedType.BStr)] string imgPath,
            [In] [MarshalAs(UnmanagedType.BStr)] string pStrText, [In] int color,
            [In] [MarshalAs(UnmanagedType.BStr)] string faceName, [In] int weight, [In] int height, [In] int italic);

        /// <summary>
        /// The source is passed as IDispatch, so any object exposing that interface marshals here,
        /// such as one returned by TalletraVideo.GetDevice.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        public virtual extern bool VideoCapAddVideoSrc([In] [MarshalAs(UnmanagedType.IDispatch)] object video);

        /// <summary>
        /// x, y, width and heigth go out as ints with no managed validation. VideoCapAddVideoSrc is
        /// the overload without them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(8)]
        public virtual extern bool VideoCapAddVideoSrcEx([In] [MarshalAs(UnmanagedType.IDispatch)] object video,
            [In] int x, [In] int y, [In] int width, [In] int heigth);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        public virtual extern bool VideoCapRemoveAllVideoSrc();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        public virtual extern int VideoCapGetState();
    }
}

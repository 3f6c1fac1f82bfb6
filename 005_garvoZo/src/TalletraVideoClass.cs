/*
 * Declares a creatable COM object. Constructing TalletraVideoClass creates the native instance
 * from the class GUID, and each extern method is forwarded to it, with DispIds running from 1 to
 * 42 in declaration order. Its calls read device, resolution, subtype and frame size; create
 * images or image lists; switch transforms, filters and overlays on and off; record to a file; and
 * set crop and display state. Objects cross the boundary only as IDispatch, so they are late bound
 * and their concrete types are unknown at compile time.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace garvoZo
{
    // Imported Coclass: TalletraVideo
    [ComImport()]
    [Guid("53EA3520-6591-4307-B0F6-C774F071D488")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TalletraVideoClass : ITalletraVideo, TalletraVideo
    {
        // Methods
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern bool Destroy();

        /// <summary>
        /// The device comes back as a runtime callable wrapper typed as object. Callers reach its
        /// members by late binding or by casting it to an interface it implements.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDevice();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern int GetResolution();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern int GetSubtype();

        /// <summary>
        /// pView is marshalled as IDispatch, so it must be null or an object that can be exposed
        /// through that interface. scanSize is passed through unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateImage([In] int scanSize,
            [In] [MarshalAs(UnmanagedType.IDispatch)] object pView);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateImageList([In] int scanSize,
            [In] [MarshalAs(UnmanagedType.IDispatch)] object pView);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        public virtual extern bool RotateLeft();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(8)]
        public virtual extern bool RotateRight();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        public virtual extern bool Rotate180();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        public virtual extern bool Flip();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        public virtual extern bool Mirror();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(12)]
        public virtual extern bool FlipAndMirror();

        /// <summary>
        /// Features from EnableGray to DisableSmooth come in ten Enable/Disable pairs. The wrapper
        /// holds no fields and has no getter for any of them, so whether a feature is on is known
        /// only to the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(13)]
        public virtual extern bool EnableGray();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(14)]
        public virtual extern bool DisableGray();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(15)]
        public virtual extern bool EnableThreshold([In] int Threshold);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(16)]
        public virtual extern bool DisableThreshold();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(17)]
        public virtual extern bool EnableDelBkColor([In] int flag);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(18)]
        public virtual extern bool DisableDelBkColor();

        /// <summary>
        /// clr uses the OLE_COLOR layout, where an RGB color packs red into the low byte, green
        /// into the next byte and blue above that. Pure red is therefore 0x000000FF and pure blue
        /// is 0x00FF0000, the form System.Drawing.ColorTranslator.ToOle produces.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(19)]
        public virtual extern bool EnableAddText([In] [MarshalAs(UnmanagedType.IDispatch)] object pFont,
            [In] int x, [In] int y, [In] [MarshalAs(UnmanagedType.BStr)] string text,
            [In] [ComAliasName("stdole.OLE_COLOR")] uint clr, [In] int weight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(20)]
        public virtual extern bool DisableAddText();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(21)]
        public virtual extern bool EnableDeskew([In] int flag);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(22)]
        public virtual extern bool DisableDeskew();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(23)]
        public virtual extern bool EnableReverse();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(24)]
        public virtual extern bool DisableReverse();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(25)]
        public virtual extern bool EnableMoveDetec([In] int flag);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(26)]
        public virtual extern bool DisableMoveDetec();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(27)]
        public virtual extern bool EnableDate([In] [MarshalAs(UnmanagedType.IDispatch)] object pFont, [In] int x,
            [In] int y, [In] [ComAliasName("stdole.OLE_COLOR")] uint clr, [In] int weight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(28)]
        public virtual extern bool DisableDate();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(29)]
        public virtual extern bool EnableAdaptiveThreshold([In] int flag);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(30)]
        public virtual extern bool DisableAdaptiveThreshold();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(31)]
        public virtual extern bool EnableSmooth([In] int flag);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(32)]
        public virtual extern bool DisableSmooth();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(33)]
        public virtual extern int GetWidth();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(34)]
        public virtual extern int GetHeight();

        /// <summary>
        /// EnableAddTextEx, EnableDeskewEx and EnableDateEx have no Disable method of their own.
        /// The text and date variants place output by a single int pos instead of x and y, and they
        /// take no font object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(35)]
        public virtual extern bool EnableAddTextEx([In] int pos, [In] [MarshalAs(UnmanagedType.BStr)] string text,
            [In] [ComAliasName("stdole.OLE_COLOR")] uint clr, [In] int weight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(36)]
        public virtual extern bool EnableDeskewEx([In] int flag);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(37)]
        public virtual extern bool EnableDateEx([In] int pos, [In] [ComAliasName("stdole.OLE_COLOR")] uint clr,
            [In] int weight);

        /// <summary>
        /// flag is passed through unchanged. StartRecord and StopRecord are separate calls, and
        /// nothing managed tracks whether a recording is running.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(38)]
        public virtual extern bool StartRecord([In] [MarshalAs(UnmanagedType.BStr)] string filePath, [In] int flag);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(39)]
        public virtual extern bool StopRecord();

        /// <summary>
        /// The captured image comes back as a late-bound IDispatch object, like the results of
        /// CreateImage and CreateImageList.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(40)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CaputreImage();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(41)]
        public virtual extern bool SetCropState([In] int state);

        /// <summary>
        /// The rectangle must be supplied as an IDispatch object rather than a managed struct, and
        /// enable is sent alongside it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(42)]
        public virtual extern bool SetDisplayRect([In] [MarshalAs(UnmanagedType.IDispatch)] object pRect,
            [In] bool enable);
    }
}

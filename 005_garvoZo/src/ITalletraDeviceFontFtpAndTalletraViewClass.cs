/*
 * Declares managed COM interop bindings for a native component: a device interface with preview,
 * resolution and camera-property calls, a font interface, an upload interface with directory
 * calls, and a creatable view class that raises events. Every member is an InternalCall stub, so
 * the runtime's COM interop layer routes each call into the native object, and late-bound callers
 * identify it by its DispId. Objects move between them as IDispatch: the device's CreateVideo
 * output feeds the view's SelectVideo, and GetSelectRect's result fits SetSelectRect. Strings
 * cross as BSTRs and colors as 32-bit OLE_COLOR values, and each of the three interfaces has a
 * Destroy at DispId 1.
 */
namespace garvoZo
{
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(4288)]
    public partial interface ITalletraDevice
    {
        /// <summary>
        /// No PreserveSig is applied, so the bool is the COM retval converted from VARIANT_BOOL. A
        /// failing HRESULT surfaces as a COMException rather than as false, so callers must handle
        /// both outcomes.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1)]
        bool Destroy();
        
        /// <summary>
        /// This declares its own GetType and hides object.GetType. Calling it through an
        /// ITalletraDevice reference reaches the native method, not the CLR type query.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        int GetType();
        
        /// <summary>
        /// DispId 3 is what late-bound callers bind to, so renumbering this attribute breaks
        /// IDispatch clients even if the managed name stays the same.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        int GetIndex();
        
        /// <summary>
        /// The int passes through unconverted. The view class also has a GetState, at DispId 10 on
        /// its own object, and the two are unrelated calls.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(4)]
        int GetState();
        
        /// <summary>
        /// The runtime copies the returned BSTR into a managed string and frees the native BSTR, so
        /// the caller has nothing to release.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        string GetFriendlyName();
        
        /// <summary>
        /// Marshaled exactly like GetFriendlyName. Reading both names costs two separate round
        /// trips into the native object.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispIdAttribute(6)]
        string GetDisplayName();
        
        /// <summary>
        /// The int result has the same type as the subtype argument taken by CreateVideo and the Ex
        /// resolution methods, so it can be passed straight to them.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(7)]
        int GetSubtype();
        
        /// <summary>
        /// Takes no subtype, unlike GetResolutionCountEx, so the two counts come from different
        /// native calls and need not agree.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(8)]
        int GetResolutionCount();
        
        /// <summary>
        /// Each call returns one dimension only. Reading a full width and height pair for an entry
        /// takes this call and GetResolutionHeight with the same idx.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(9)]
        int GetResolutionWidth([global::System.Runtime.InteropServices.InAttribute()] int idx);
        
        /// <summary>
        /// InAttribute on a by-value int changes nothing in marshaling, because value types are
        /// copied in anyway.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(10)]
        int GetResolutionHeight([global::System.Runtime.InteropServices.InAttribute()] int idx);
        
        /// <summary>
        /// Takes no arguments and reports only a bool. Any preview state lives inside the native
        /// object, not in managed code.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(11)]
        bool PausePreview();
        
        /// <summary>
        /// false is an ordinary result here, distinct from the COMException raised when the native
        /// call returns a failing HRESULT.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(12)]
        bool ResumePreivew();
        
        /// <summary>
        /// Both arguments are in-only, so value is sent to the native side but never written back.
        /// The reading reaches the caller only through the int return.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(13)]
        int GetVideoProcAmp([global::System.Runtime.InteropServices.InAttribute()] int prop, [global::System.Runtime.InteropServices.InAttribute()] int value);
        
        /// <summary>
        /// isAuto crosses as VARIANT_BOOL. For example, true arrives as -1 and false as 0.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(14)]
        bool SetVideoProcAmp([global::System.Runtime.InteropServices.InAttribute()] int prop, [global::System.Runtime.InteropServices.InAttribute()] int value, [global::System.Runtime.InteropServices.InAttribute()] bool isAuto);
        
        /// <summary>
        /// Same in-only shape as GetVideoProcAmp, under its own DispId 15, so again only the return
        /// value carries the result.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(15)]
        int GetCameraControl([global::System.Runtime.InteropServices.InAttribute()] int prop, [global::System.Runtime.InteropServices.InAttribute()] int value);
        
        /// <summary>
        /// Mirrors SetVideoProcAmp argument for argument. Only the DispId differs, so swapping the
        /// two calls still compiles but reaches a different native method.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(16)]
        bool SetCameraControl([global::System.Runtime.InteropServices.InAttribute()] int prop, [global::System.Runtime.InteropServices.InAttribute()] int value, [global::System.Runtime.InteropServices.InAttribute()] bool isAuto);
        
        /// <summary>
        /// The argument is marshaled as IDispatch, so it must be a COM object or a COM-visible
        /// managed object. A null reference crosses as a null pointer.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(17)]
        bool ShowProperty([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pView);
        
        /// <summary>
        /// The result arrives as a runtime-callable wrapper typed as object. It stays alive until
        /// garbage collection or Marshal.ReleaseComObject, so release it explicitly when native
        /// lifetime matters.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [global::System.Runtime.InteropServices.DispIdAttribute(18)]
        object CreateVideo([global::System.Runtime.InteropServices.InAttribute()] int resolution, [global::System.Runtime.InteropServices.InAttribute()] int subtype);
        
        /// <summary>
        /// A null BSTR from the native side arrives as a null string, so check for null before
        /// using the value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispIdAttribute(19)]
        string GetSonixSerialNumber();
        
        /// <summary>
        /// A plain int from the native object with no conversion.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(20)]
        int GetTalletraType();
        
        /// <summary>
        /// Another unconverted int. Like the other getters here, a native failure throws instead of
        /// returning a sentinel value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(21)]
        int GetScanSize();

        /// <summary>
        /// Worked use: call this with subtype s to get a count, then call GetResolutionWidthEx(s,
        /// idx) and GetResolutionHeightEx(s, idx) for each entry, keeping s fixed across all three
        /// calls.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(22)]
        int GetResolutionCountEx([global::System.Runtime.InteropServices.InAttribute()] int subtype);
        
        /// <summary>
        /// Argument order is subtype first, then idx. Both are ints, so swapping them compiles
        /// silently.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(23)]
        int GetResolutionWidthEx([global::System.Runtime.InteropServices.InAttribute()] int subtype, [global::System.Runtime.InteropServices.InAttribute()] int idx);
        
        /// <summary>
        /// Must receive the same subtype and idx as the matching GetResolutionWidthEx call to
        /// describe the same entry.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(24)]
        int GetResolutionHeightEx([global::System.Runtime.InteropServices.InAttribute()] int subtype, [global::System.Runtime.InteropServices.InAttribute()] int idx);
    }
    
    /// <summary>
    /// This interface uses the same dual, non-extensible layout as ITalletraDevice, so its member
    /// order is fixed as well.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(4288)]
    public partial interface ITalletraFont
    {
        /// <summary>
        /// The only member declared on this interface. It shares DispId 1 with the other Destroy
        /// methods but dispatches on its own font object.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1)]
        bool Destroy();
    }
    
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(4288)]
    public partial interface ITalletraFtp
    {
        /// <summary>
        /// Acts only on the upload object it is called through. The device and font Destroy calls
        /// are separate.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1)]
        bool Destroy();
        
        /// <summary>
        /// Both paths are copied into freshly allocated BSTRs for the call and freed afterwards. A
        /// null managed string crosses as a null BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        bool Upload([global::System.Runtime.InteropServices.InAttribute()] int flag, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string localPath, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string remotePath);
        
        /// <summary>
        /// Takes no handle or id, so it can only refer to state held by this instance.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        bool StopUpload();
        
        /// <summary>
        /// Call it on the same ITalletraFtp instance that received Upload, because no argument
        /// links the two calls.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(4)]
        bool WaitUpload();
        
        /// <summary>
        /// The path crosses as a BSTR, the same way as the Upload paths.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        bool CreateDir([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string dirPath);
        
        /// <summary>
        /// Same single-BSTR signature as CreateDir under DispId 6. Passing one where the other was
        /// meant compiles without complaint.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(6)]
        bool RemoveDir([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string dirPath);
    }
    
    /// <summary>
    /// Because of ComImport, new TalletraViewClass() makes the runtime create the native object by
    /// this GUID as its CLSID. An unregistered class raises a COMException. ClassInterfaceType.None
    /// means no class interface is generated, so callers use the declared interfaces.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("26BA9E7F-78E9-4FB8-A05C-A4185D80D759")]
    [global::System.Runtime.InteropServices.ComSourceInterfacesAttribute("garvoZo._ITalletraViewEvents\0\0")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(34)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class TalletraViewClass : ITalletraView, TalletraView, _ITalletraViewEvents_Event
    {
        // Events of the source interface _ITalletraViewEvents.
        public virtual extern event _ITalletraViewEvents_VideoAttachEventHandler VideoAttach;
        /// <summary>
        /// Both events are extern. Adding a handler makes the runtime connect a sink to the source
        /// interface named in ComSourceInterfaces, where the names are null-separated and end with
        /// a double null, and removing the handlers disconnects it.
        /// </summary>
        public virtual extern event _ITalletraViewEvents_ViewEventHandler View;
        
        
        /// <summary>
        /// Returns an IDispatch object wrapped as a plain object. Cast it to an interface, or use
        /// late binding, to call it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1)]
        public virtual extern object GetView();
        
        /// <summary>
        /// The image argument must be an IDispatch-capable object, just like the video passed to
        /// SelectVideo.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern bool SelectImage([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pImage);
        
        /// <summary>
        /// The object returned by ITalletraDevice.CreateVideo is an IDispatch object of the kind
        /// this method takes.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern bool SelectVideo([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pVideo);
        
        /// <summary>
        /// Takes no argument, unlike SelectImage and SelectVideo, so it cannot be used to pass a
        /// null selection through those methods.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern bool SelectNull();
        
        /// <summary>
        /// Takes no arguments and reports only a bool. The zoom level is kept inside the native
        /// view.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern bool SetZoomIn();
        
        /// <summary>
        /// Same shape as SetZoomIn under DispId 6, so only the dispatch id tells the two apart.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern bool SetZoomOut();
        
        /// <summary>
        /// Another argument-free view call that returns a VARIANT_BOOL result converted to bool.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern bool SetOriginal();
        
        /// <summary>
        /// Like SetOriginal, takes nothing and returns a bool, with failures thrown as
        /// COMException.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern bool SetAdapt();
        
        /// <summary>
        /// bFull crosses as VARIANT_BOOL. For example, true becomes -1 and false becomes 0.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern bool SetFullScreen([global::System.Runtime.InteropServices.InAttribute()] bool bFull);
        
        /// <summary>
        /// Separate from ITalletraDevice.GetState. This one dispatches on the view object at DispId
        /// 10.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern int GetState();
        
        /// <summary>
        /// The int passes through unchanged, so any valid range is enforced only by the native
        /// side.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern bool SetState([global::System.Runtime.InteropServices.InAttribute()] int state);
        
        /// <summary>
        /// ComAliasName is metadata only and the uint passes as is. OLE_COLOR packs RGB as
        /// 0x00BBGGRR, so pure red is 0x000000FF, which ColorTranslator.ToOle(Color.Red) produces.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(12)]
        public virtual extern bool SetBkColor([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint clr);
        
        /// <summary>
        /// The text is copied into a BSTR for the call. The color uses the same 0x00BBGGRR packing
        /// as SetBkColor.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(13)]
        public virtual extern bool SetText([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string text, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint clr);
        
        /// <summary>
        /// Returns an IDispatch object that can be handed back to SetSelectRect or DrawCustomRect,
        /// since both take an IDispatch rectangle.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [global::System.Runtime.InteropServices.DispIdAttribute(14)]
        public virtual extern object GetSelectRect();
        
        /// <summary>
        /// The rectangle must be IDispatch-capable, for example the object that GetSelectRect
        /// returned.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(15)]
        public virtual extern bool SetSelectRect([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pRect);
        
        /// <summary>
        /// Takes no arguments and returns only a bool.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(16)]
        public virtual extern bool PlayCaptureEffect();
        
        /// <summary>
        /// An in-only int with no managed validation. Whatever value is passed reaches the native
        /// side.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(17)]
        public virtual extern bool SetScale([global::System.Runtime.InteropServices.InAttribute()] int scale);
        
        /// <summary>
        /// Same shape as SetScale under DispId 18, so mixing the two up still compiles.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(18)]
        public virtual extern bool SetRatio([global::System.Runtime.InteropServices.InAttribute()] int ratio);
        
        /// <summary>
        /// The six arguments are positional, with three line values followed by three point values,
        /// and both colors are OLE_COLOR. The ints and the uints are interchangeable at compile
        /// time, so their order must be kept by hand.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(19)]
        public virtual extern bool SetRectangleFormat([global::System.Runtime.InteropServices.InAttribute()] int lineStyle, [global::System.Runtime.InteropServices.InAttribute()] int lineSize, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint lineColor, [global::System.Runtime.InteropServices.InAttribute()] int pointStyle, [global::System.Runtime.InteropServices.InAttribute()] int pointSize, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint pointColor);
        
        /// <summary>
        /// Takes no arguments and returns only a bool.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(20)]
        public virtual extern bool SetCarpete();
        
        /// <summary>
        /// pRect crosses as IDispatch, like the rectangle in SetSelectRect. boxColor uses the
        /// 0x00BBGGRR OLE_COLOR packing, for example 0x0000FF00 for green.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(21)]
        public virtual extern bool DrawCustomRect([global::System.Runtime.InteropServices.InAttribute()] int flag, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pRect, [global::System.Runtime.InteropServices.InAttribute()] int cWidth, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint boxColor);
    }
}

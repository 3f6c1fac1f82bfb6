/*
 * Declares managed views of three COM types so .NET code can create them and call their methods
 * through COM interop. Each type comes in three parts: a dual interface that fixes method order
 * and dispatch IDs, an empty I-prefixed interface that shares its GUID and points to a class
 * through CoClass, and a ComImport class whose extern methods the runtime forwards to the native
 * object. Creating a class instance looks up its class GUID among registered COM classes, and each
 * call then crosses into native code, with every string passed as a BSTR. Nothing is stored on the
 * managed side, since none of these types declares a field.
 */
namespace garvoZo {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// Because the interface is dual, callers can bind early through the vtable or late through
    /// IDispatch using the DispId numbers. With ComImport, the vtable slots follow the declaration
    /// order below, and that order must match the native interface. The first seven slots belong to
    /// IUnknown and IDispatch, so Destroy is slot 7 and GetResolutionHeightEx is slot 30.
    /// Inserting, removing or reordering a method shifts every later slot, and early-bound calls
    /// then reach the wrong native method. FCanCreate only records a type library flag and adds no
    /// managed behaviour.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("E40E7859-321E-4C0E-BA26-70BB18CB943E")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface TalletraDevice {
        
        /// <summary>
        /// Without PreserveSig, the runtime treats the native return as an HRESULT. A failure code
        /// raises a COMException. The bool seen here is the native out value, so false means the
        /// call itself succeeded and the object answered false. The same holds for every bool and
        /// int method in this file.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        bool Destroy();
        
        /// <summary>
        /// Through a variable typed as this interface, GetType() binds here and returns an int, not
        /// a System.Type. Cast the reference to object to reach Object.GetType.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        int GetType();
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        int GetIndex();
        
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        int GetState();
        
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetFriendlyName();
        
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetDisplayName();
        
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        int GetSubtype();
        
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        int GetResolutionCount();
        
        /// <summary>
        /// The index is passed to the native object unchanged as a 32-bit integer, and the native
        /// side decides which range it accepts. If it rejects a value by returning a failure
        /// HRESULT, the caller sees a COMException rather than a sentinel width.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        int GetResolutionWidth(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int idx);
        
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        int GetResolutionHeight(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int idx);
        
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        bool PausePreview();
        
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        bool ResumePreivew();
        
        /// <summary>
        /// Both arguments are by-value [In] parameters, so value is sent to the native side but
        /// never copied back. The only reading returned is the int result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        int GetVideoProcAmp(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int prop, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int value);
        
        /// <summary>
        /// isAuto is marshaled as a VARIANT_BOOL, the 16-bit Automation form in which true is sent
        /// as -1 and false as 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        bool SetVideoProcAmp(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int prop, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int value, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool isAuto);
        
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        int GetCameraControl(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int prop, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int value);
        
        /// <summary>
        /// This has the same argument layout as SetVideoProcAmp, including the VARIANT_BOOL isAuto.
        /// The two differ only in slot and DispId (14 against 16), so swapping their positions
        /// would send each call to the other native method.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        bool SetCameraControl(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int prop, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int value, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool isAuto);
        
        /// <summary>
        /// pView is marshaled as an IDispatch pointer. A COM object passes its existing pointer,
        /// while a managed object is wrapped in a COM callable wrapper so native code can call back
        /// into it through IDispatch. A null reference becomes a null pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        bool ShowProperty(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pView);
        
        /// <summary>
        /// The result arrives as an IDispatch pointer wrapped in a runtime callable wrapper. No
        /// typed interface for it is declared here, so its members are reached late-bound, for
        /// example through dynamic or Type.InvokeMember. The wrapper holds a COM reference until
        /// Marshal.ReleaseComObject is called or the wrapper is finalized.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object CreateVideo(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int resolution, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int subtype);
        
        /// <summary>
        /// The marshaler copies the returned BSTR into a managed string and frees the native
        /// buffer, so the caller has nothing to release. A null BSTR comes back as null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetSonixSerialNumber();
        
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        int GetTalletraType();
        
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        int GetScanSize();
        
        /// <summary>
        /// This takes a subtype, whereas GetResolutionCount takes none. The width and height
        /// methods below take the same subtype first and the index second, and swapping the two int
        /// arguments compiles without complaint.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        int GetResolutionCountEx(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int subtype);
        
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        int GetResolutionWidthEx(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int subtype, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int idx);
        
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        int GetResolutionHeightEx(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int subtype, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int idx);
    }
    
    /// <summary>
    /// This interface has a single method, so after the seven IUnknown and IDispatch slots its
    /// vtable holds only Destroy, in slot 7. The native interface must expose it at that position
    /// for early-bound calls to work.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("ECD66EE8-D928-4D0D-9779-E2FB2A783476")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface TalletraFont {
        
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        bool Destroy();
    }
    
    /// <summary>
    /// The six methods occupy vtable slots 7 to 12, in declaration order, and DispIds 1 to 6 for
    /// late-bound calls. Keep both orders aligned with the native interface when editing.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("8D7F29C3-B3AF-4001-8A35-706C516BC008")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface TalletraFtp {
        
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        bool Destroy();
        
        /// <summary>
        /// For the length of the call, both paths are sent as BSTRs built from the managed strings,
        /// and a null string becomes a null BSTR. flag is passed through as a 32-bit integer, and
        /// nothing on this side checks its meaning.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        bool Upload(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int flag, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string localPath, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string remotePath);
        
        /// <summary>
        /// StopUpload and WaitUpload take no arguments, and no managed code links them to a
        /// particular Upload call. Which transfer they act on is decided by the native object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        bool StopUpload();
        
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        bool WaitUpload();
        
        /// <summary>
        /// dirPath goes across as a BSTR, like the Upload paths. A failed HRESULT raises a
        /// COMException, while a false result comes back as a normal return.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        bool CreateDir(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string dirPath);
        
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        bool RemoveDir(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string dirPath);
    }
    
    /// <summary>
    /// Carries the same GUID as TalletraDevice and adds no members, so both names refer to one COM
    /// interface; CoClass lets code write new ITalletraDevice(), which the runtime turns into an
    /// instance of TalletraDeviceClass.
    /// </summary>
    [System.Runtime.InteropServices.CoClassAttribute(typeof(TalletraDeviceClass))]
    [System.Runtime.InteropServices.GuidAttribute("E40E7859-321E-4C0E-BA26-70BB18CB943E")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public partial interface ITalletraDevice : TalletraDevice {
    }
    
    /// <summary>
    /// Calling new TalletraDeviceClass() makes the runtime create the COM object registered under
    /// this class GUID and wrap it. If no such class is registered, the constructor throws a
    /// COMException. ClassInterfaceType.None means no extra class interface is generated, so the
    /// object is used only through the interfaces listed here.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(ClassInterfaceType.None)]
    [System.Runtime.InteropServices.GuidAttribute("33097953-5F00-44C6-8080-F0E91F1F8074")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public class TalletraDeviceClass : ITalletraDevice, TalletraDevice {
        
        /// <summary>
        /// An InternalCall extern method has no managed body. The runtime routes each call to the
        /// COM object through the interface member it implements. The compiler requires these
        /// signatures to match TalletraDevice, since they implicitly implement its members.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        public virtual extern bool Destroy();
        
        /// <summary>
        /// Declared with new because this DispId 2 member shares its name with Object.GetType; it
        /// hides the inherited method only when called through a TalletraDeviceClass reference, so
        /// code that needs the runtime Type must cast to object first or it gets this int back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        public new virtual extern int GetType();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern int GetIndex();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern int GetState();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetFriendlyName();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetDisplayName();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern int GetSubtype();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern int GetResolutionCount();
        
        /// <summary>
        /// This parameter has no MarshalAs, unlike the interface declaration. An int maps to a
        /// 32-bit integer either way, so the two declarations agree.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern int GetResolutionWidth(
                    [System.Runtime.InteropServices.InAttribute()] int idx);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern int GetResolutionHeight(
                    [System.Runtime.InteropServices.InAttribute()] int idx);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern bool PausePreview();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        public virtual extern bool ResumePreivew();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        public virtual extern int GetVideoProcAmp(
                    [System.Runtime.InteropServices.InAttribute()] int prop, 
                    [System.Runtime.InteropServices.InAttribute()] int value);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        public virtual extern bool SetVideoProcAmp(
                    [System.Runtime.InteropServices.InAttribute()] int prop, 
                    [System.Runtime.InteropServices.InAttribute()] int value, 
                    [System.Runtime.InteropServices.InAttribute()] bool isAuto);
        
        /// <summary>
        /// Calls on a TalletraDeviceClass reference and on a TalletraDevice reference reach the
        /// same native method. The value argument is by-value [In] here too, so only the int result
        /// carries data back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        public virtual extern int GetCameraControl(
                    [System.Runtime.InteropServices.InAttribute()] int prop, 
                    [System.Runtime.InteropServices.InAttribute()] int value);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        public virtual extern bool SetCameraControl(
                    [System.Runtime.InteropServices.InAttribute()] int prop, 
                    [System.Runtime.InteropServices.InAttribute()] int value, 
                    [System.Runtime.InteropServices.InAttribute()] bool isAuto);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        public virtual extern bool ShowProperty(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pView);
        
        /// <summary>
        /// The returned object is a runtime callable wrapper over the IDispatch pointer, the same
        /// as through the interface. Each call that returns a new wrapper adds a COM reference that
        /// lives until release or finalization.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        public virtual extern object CreateVideo(
                    [System.Runtime.InteropServices.InAttribute()] int resolution, 
                    [System.Runtime.InteropServices.InAttribute()] int subtype);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetSonixSerialNumber();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        public virtual extern int GetTalletraType();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        public virtual extern int GetScanSize();
        
        /// <summary>
        /// The subtype comes first, as on the interface, and it is passed as a plain 32-bit integer
        /// with no range checked on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        public virtual extern int GetResolutionCountEx(
                    [System.Runtime.InteropServices.InAttribute()] int subtype);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        public virtual extern int GetResolutionWidthEx(
                    [System.Runtime.InteropServices.InAttribute()] int subtype, 
                    [System.Runtime.InteropServices.InAttribute()] int idx);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        public virtual extern int GetResolutionHeightEx(
                    [System.Runtime.InteropServices.InAttribute()] int subtype, 
                    [System.Runtime.InteropServices.InAttribute()] int idx);
    }
    
    /// <summary>
    /// Shares its GUID with TalletraFont and adds nothing; the CoClass link is what makes new
    /// ITalletraFont() produce a TalletraFontClass instance.
    /// </summary>
    [System.Runtime.InteropServices.CoClassAttribute(typeof(TalletraFontClass))]
    [System.Runtime.InteropServices.GuidAttribute("ECD66EE8-D928-4D0D-9779-E2FB2A783476")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public partial interface ITalletraFont : TalletraFont {
    }
    
    /// <summary>
    /// A new TalletraFontClass() is created through this class GUID, as with the device class, and
    /// throws a COMException if the class is not registered. Destroy is its only callable member.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(ClassInterfaceType.None)]
    [System.Runtime.InteropServices.GuidAttribute("E7B4E568-3220-404A-8162-40AD462F8ECC")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public class TalletraFontClass : ITalletraFont, TalletraFont {
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        public virtual extern bool Destroy();
    }
    
    /// <summary>
    /// Shares its GUID with TalletraFtp and adds nothing; the CoClass link is what makes new
    /// ITalletraFtp() produce a TalletraFtpClass instance.
    /// </summary>
    [System.Runtime.InteropServices.CoClassAttribute(typeof(TalletraFtpClass))]
    [System.Runtime.InteropServices.GuidAttribute("8D7F29C3-B3AF-4001-8A35-706C516BC008")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public partial interface ITalletraFtp : TalletraFtp {
    }
    
    /// <summary>
    /// Creation follows the same rule as the other classes: the runtime looks up this class GUID,
    /// builds the native object, and wraps it. Each extern method below forwards to the TalletraFtp
    /// member with the same name and DispId.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(ClassInterfaceType.None)]
    [System.Runtime.InteropServices.GuidAttribute("906BE504-A92B-41CF-96A3-3F93FD688CDB")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public class TalletraFtpClass : ITalletraFtp, TalletraFtp {
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        public virtual extern bool Destroy();
        
        /// <summary>
        /// The BSTR attributes on the paths are repeated here, so strings passed through a class
        /// reference are marshaled the same way as through the interface, including null becoming a
        /// null BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern bool Upload(
                    [System.Runtime.InteropServices.InAttribute()] int flag, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string localPath, 
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string remotePath);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern bool StopUpload();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern bool WaitUpload();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern bool CreateDir(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string dirPath);
        
        /// <summary>
        /// As with CreateDir, success or refusal comes back through the bool, and only a failing
        /// HRESULT turns into a COMException.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern bool RemoveDir(
                    [System.Runtime.InteropServices.InAttribute()]
                    [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string dirPath);
    }
}

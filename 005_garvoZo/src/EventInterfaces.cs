/*
 * Declares two COM event interfaces that a COM source calls late-bound through IDispatch,
 * selecting each method by its DispId. Each interface method also has a delegate with the same
 * parameter list and marshaling, so managed code can attach handlers one event at a time. The view
 * interface carries video and view objects paired with integer ids. The global interface carries
 * mostly integer codes, plus a few video objects. Every method returns void, so a handler can send
 * nothing back to the caller.
 */
namespace garvoZo
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport means the runtime never builds this type itself; it only describes a COM
    /// interface. The GUID has to match the one the event source advertises. InterfaceIsIDispatch
    /// routes every call through IDispatch::Invoke, so the DispIds, not the order of declaration,
    /// decide which method runs.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("F6F49968-91A3-4CD5-A866-6ED1216DDA22")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface _ITalletraViewEvents
    {
        
        /// <summary>
        /// The source invokes this method as DispId 1, so renumbering it would send the event to
        /// the wrong method or to none. InternalCall leaves the body to the runtime's COM interop.
        /// Each IDispatch argument arrives as a late-bound object wrapper, usable only through
        /// reflection or dynamic calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void VideoAttach([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pVideo, [System.Runtime.InteropServices.InAttribute()] int videoId, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pView, [System.Runtime.InteropServices.InAttribute()] int viewId);
        
        /// <summary>
        /// DispId 2 carries one view object and two integers. The In attributes mark data as
        /// flowing only from source to handler, so changes a handler makes to flag or value never
        /// return to the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void View([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pView, [System.Runtime.InteropServices.InAttribute()] int flag, [System.Runtime.InteropServices.InAttribute()] int value);
    }
    
    /// <summary>
    /// Matches VideoAttach in parameter order, types and marshaling. A handler with a different
    /// list would not fit this event. ComVisible(false) keeps the delegate out of anything exported
    /// to COM.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraViewEvents_VideoAttachEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pVideo, [System.Runtime.InteropServices.In()] int videoId, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pView, [System.Runtime.InteropServices.In()] int viewId);
    
    /// <summary>
    /// Counterpart of View: one object followed by two integers, in the same order as the interface
    /// method.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraViewEvents_ViewEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pView, [System.Runtime.InteropServices.In()] int flag, [System.Runtime.InteropServices.In()] int value);
    
    /// <summary>
    /// A second dispinterface under its own GUID, with eleven methods numbered 1 through 11 in
    /// declaration order. It is never confused with the view interface, because COM tells them
    /// apart by GUID even where their DispIds overlap.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("013E7698-EC43-4AD1-930B-2B4AF28339B1")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface _ITalletraGlobalEvents
    {
        
        /// <summary>
        /// Three integers arrive by value, and nothing in this declaration limits their ranges.
        /// Handlers should not assume any particular set of values.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DevChange([System.Runtime.InteropServices.InAttribute()] int type, [System.Runtime.InteropServices.InAttribute()] int idx, [System.Runtime.InteropServices.InAttribute()] int dbt);
        
        /// <summary>
        /// DispId 2 passes a single integer, ret. The same one-integer shape recurs for DispIds 7,
        /// 8 and 11, which differ only in the DispId the source uses.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void IdCard([System.Runtime.InteropServices.InAttribute()] int ret);
        
        /// <summary>
        /// DispId 3 sends two integers, with flag ahead of ret. A delegate that swapped them would
        /// compile but read each value as the other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Ocr([System.Runtime.InteropServices.InAttribute()] int flag, [System.Runtime.InteropServices.InAttribute()] int ret);
        
        /// <summary>
        /// DispId 4 hands over a video object as an IDispatch wrapper, together with an integer id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Arrival([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pVideo, [System.Runtime.InteropServices.InAttribute()] int id);
        
        /// <summary>
        /// DispId 5 is the only global event that carries an object and nothing else.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Touch([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pVideo);
        
        /// <summary>
        /// Same shape as Arrival: a video object and an integer id. Only the DispId tells the two
        /// events apart.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MoveDetec([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pVideo, [System.Runtime.InteropServices.InAttribute()] int id);
        
        /// <summary>
        /// DispId 7 carries one integer, with the same shape as IdCard.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Biokey([System.Runtime.InteropServices.InAttribute()] int ret);
        
        /// <summary>
        /// DispId 8 carries one integer result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void TemplOcr([System.Runtime.InteropServices.InAttribute()] int ret);
        
        /// <summary>
        /// DispId 9 sends two integers, type followed by subtype.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Reader([System.Runtime.InteropServices.InAttribute()] int type, [System.Runtime.InteropServices.InAttribute()] int subtype);
        
        /// <summary>
        /// DispId 10 carries one integer, named type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MagneticCard([System.Runtime.InteropServices.InAttribute()] int type);
        
        /// <summary>
        /// The highest DispId on this interface is 11. A new event would need a fresh number,
        /// agreed with the source's type library.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ShenZhenTong([System.Runtime.InteropServices.InAttribute()] int ret);
    }
    
    /// <summary>
    /// From here on, the delegates follow the global interface's methods one for one and in the
    /// same order. Each mirrors its method's parameters exactly.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraGlobalEvents_DevChangeEventHandler([System.Runtime.InteropServices.In()] int type, [System.Runtime.InteropServices.In()] int idx, [System.Runtime.InteropServices.In()] int dbt);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraGlobalEvents_IdCardEventHandler([System.Runtime.InteropServices.In()] int ret);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraGlobalEvents_OcrEventHandler([System.Runtime.InteropServices.In()] int flag, [System.Runtime.InteropServices.In()] int ret);
    
    /// <summary>
    /// Keeps the IDispatch marshaling on pVideo, so handlers receive the same late-bound wrapper
    /// that Arrival passes.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraGlobalEvents_ArrivalEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pVideo, [System.Runtime.InteropServices.In()] int id);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraGlobalEvents_TouchEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pVideo);
    
    /// <summary>
    /// Has the same signature as the Arrival delegate, yet it is a separate type. A handler written
    /// for one event cannot be attached to the other without conversion.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraGlobalEvents_MoveDetecEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pVideo, [System.Runtime.InteropServices.In()] int id);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraGlobalEvents_BiokeyEventHandler([System.Runtime.InteropServices.In()] int ret);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraGlobalEvents_TemplOcrEventHandler([System.Runtime.InteropServices.In()] int ret);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraGlobalEvents_ReaderEventHandler([System.Runtime.InteropServices.In()] int type, [System.Runtime.InteropServices.In()] int subtype);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraGlobalEvents_MagneticCardEventHandler([System.Runtime.InteropServices.In()] int type);
    
    /// <summary>
    /// Last of the eleven global delegates, matching ShenZhenTong's single integer argument.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ITalletraGlobalEvents_ShenZhenTongEventHandler([System.Runtime.InteropServices.In()] int ret);
}

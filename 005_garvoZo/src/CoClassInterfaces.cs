/*
 * Declares the managed interface shapes that the view, global and thumbnail COM objects are
 * reached through. Each combined interface (TalletraView, TalletraGlobal, TalletraThumbnail) joins
 * a method interface with an _Event interface, so one reference can both call methods and
 * subscribe to events. Each _Event interface carries ComEventInterface, so event add and remove go
 * to the named provider type instead of to the COM object's methods. TalletraTempl,
 * TalletraVideoCap and TalletraVideo add nothing to their I-prefixed bases.
 */
namespace garvoZo
{
    using System.Runtime.InteropServices;

    // Interfaces that the coclasses and the control hosts name. Members only where callers use
    // them; an IID only where it is known, the others stay plain interfaces.

    public interface ITalletraView
    {
        /// <summary>
        /// These DispIds match those on TalletraViewClass one for one, so renumbering a member here
        /// must be repeated there.
        /// </summary>
        [DispId(1)] [return: MarshalAs(UnmanagedType.IDispatch)] object GetView();
        /// <summary>
        /// pImage and pVideo go across as IDispatch, which is the marshaled type that
        /// ITalletraDevice.CreateVideo returns.
        /// </summary>
        [DispId(2)] bool SelectImage([In, MarshalAs(UnmanagedType.IDispatch)] object pImage);
        [DispId(3)] bool SelectVideo([In, MarshalAs(UnmanagedType.IDispatch)] object pVideo);
        [DispId(4)] bool SelectNull();
        [DispId(5)] bool SetZoomIn();
        [DispId(6)] bool SetZoomOut();
        [DispId(7)] bool SetOriginal();
        [DispId(8)] bool SetAdapt();
        [DispId(9)] bool SetFullScreen([In] bool bFull);
        [DispId(10)] int GetState();
        [DispId(11)] bool SetState([In] int state);
        /// <summary>
        /// clr is the plain uint that TalletraViewClass tags as stdole.OLE_COLOR, so its bytes
        /// follow that alias and not the ARGB order of System.Drawing.Color.
        /// </summary>
        [DispId(12)] bool SetBkColor([In] uint clr);
        [DispId(13)] bool SetText([In, MarshalAs(UnmanagedType.BStr)] string text, [In] uint clr);
        [DispId(14)] [return: MarshalAs(UnmanagedType.IDispatch)] object GetSelectRect();
        [DispId(15)] bool SetSelectRect([In, MarshalAs(UnmanagedType.IDispatch)] object pRect);
        [DispId(16)] bool PlayCaptureEffect();
        [DispId(17)] bool SetScale([In] int scale);
        [DispId(18)] bool SetRatio([In] int ratio);
        [DispId(19)] bool SetRectangleFormat([In] int lineStyle, [In] int lineSize, [In] uint lineColor, [In] int pointStyle, [In] int pointSize, [In] uint pointColor);
        [DispId(20)] bool SetCarpete();
        [DispId(21)] bool DrawCustomRect([In] int flag, [In, MarshalAs(UnmanagedType.IDispatch)] object pRect, [In] int cWidth, [In] uint boxColor);
    }

    /// <summary>
    /// TalletraView declares nothing itself; a TalletraViewClass reference cast to it exposes all
    /// 21 methods together with the VideoAttach and View events.
    /// </summary>
    public interface TalletraView : ITalletraView, _ITalletraViewEvents_Event
    {
    }

    /// <summary>
    /// ComVisible(false) keeps this event-only interface out of COM exposure; subscribing goes
    /// through _ITalletraViewEvents_EventProvider, which hooks a sink for _ITalletraViewEvents.
    /// </summary>
    [ComEventInterface(typeof(_ITalletraViewEvents), typeof(_ITalletraViewEvents_EventProvider))]
    [ComVisible(false)]
    public interface _ITalletraViewEvents_Event
    {
        event _ITalletraViewEvents_VideoAttachEventHandler VideoAttach;
        event _ITalletraViewEvents_ViewEventHandler View;
    }

    // Same IID as ITalletraGlobal: the coclass interface of TalletraGlobalClass.
    [ComImport, Guid("B93B9CBA-CD08-4E6E-BAED-6457F4E3FC5D"), CoClass(typeof(TalletraGlobalClass))]
    public interface TalletraGlobal : ITalletraGlobal, _ITalletraGlobalEvents_Event
    {
    }

    /// <summary>
    /// All eleven events below are added and removed through _ITalletraGlobalEvents_EventProvider,
    /// which connects a sink for _ITalletraGlobalEvents to the global object.
    /// </summary>
    [ComEventInterface(typeof(_ITalletraGlobalEvents), typeof(_ITalletraGlobalEvents_EventProvider))]
    [ComVisible(false)]
    public interface _ITalletraGlobalEvents_Event
    {
        event _ITalletraGlobalEvents_DevChangeEventHandler DevChange;
        event _ITalletraGlobalEvents_IdCardEventHandler IdCard;
        event _ITalletraGlobalEvents_OcrEventHandler Ocr;
        event _ITalletraGlobalEvents_ArrivalEventHandler Arrival;
        event _ITalletraGlobalEvents_TouchEventHandler Touch;
        event _ITalletraGlobalEvents_MoveDetecEventHandler MoveDetec;
        event _ITalletraGlobalEvents_BiokeyEventHandler Biokey;
        event _ITalletraGlobalEvents_TemplOcrEventHandler TemplOcr;
        event _ITalletraGlobalEvents_ReaderEventHandler Reader;
        event _ITalletraGlobalEvents_MagneticCardEventHandler MagneticCard;
        event _ITalletraGlobalEvents_ShenZhenTongEventHandler ShenZhenTong;
    }

    /// <summary>
    /// ITalletraThumbnail has no ComImport or Guid of its own, so it stays a plain managed
    /// interface whose members are matched by name and DispId.
    /// </summary>
    public interface ITalletraThumbnail
    {
        [DispId(1)] [return: MarshalAs(UnmanagedType.IDispatch)] object GetThumbnail();
        [DispId(2)] bool Add([In, MarshalAs(UnmanagedType.BStr)] string fileName);
        [DispId(3)] bool Insert([In, MarshalAs(UnmanagedType.BStr)] string fileName, [In] int pos);
        [DispId(4)] bool Remove([In] int idx, [In] bool bDel);
        [DispId(5)] bool Clear([In] bool bDel);
        [DispId(6)] int GetCount();
        [DispId(7)] [return: MarshalAs(UnmanagedType.BStr)] string GetFileName([In] int idx);
        [DispId(8)] int GetSelected();
        [DispId(9)] bool SetLanguage([In] int langId);
        [DispId(10)] bool SetMenuItem([In] int menuId, [In] int flag);
        [DispId(11)] bool GetCheck([In] int idx);
        [DispId(12)] bool SetCheck([In] int idx, [In] bool bCheck);
        [DispId(13)] bool HttpUploadCheckImage([In, MarshalAs(UnmanagedType.BStr)] string serverAddress, [In] int flag);
        [DispId(14)] [return: MarshalAs(UnmanagedType.BStr)] string GetHttpServerInfo();
    }

    /// <summary>
    /// TalletraThumbnail adds no members and joins ITalletraThumbnail with an event interface that
    /// is empty.
    /// </summary>
    public interface TalletraThumbnail : ITalletraThumbnail, _ITalletraThumbnailEvents_Event
    {
    }

    // IID as the thumbnail event provider looks it up; the control raises no event the code uses.
    [ComImport, Guid("1B5A8EFF-4DB5-4669-BE19-9ADCB2B1086E")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _ITalletraThumbnailEvents
    {
    }

    /// <summary>
    /// This interface declares no events, so a TalletraThumbnail reference offers nothing to
    /// subscribe to even though a provider type is named.
    /// </summary>
    [ComEventInterface(typeof(_ITalletraThumbnailEvents), typeof(_ITalletraThumbnailEvents_EventProvider))]
    [ComVisible(false)]
    public interface _ITalletraThumbnailEvents_Event
    {
    }

    // No caller uses their members.
    public interface ITalletraTempl
    {
    }

    /// <summary>
    /// Each of these Talletra-prefixed interfaces only inherits its I-prefixed base and joins no
    /// event interface.
    /// </summary>
    public interface TalletraTempl : ITalletraTempl
    {
    }

    public interface ITalletraVideoCap
    {
    }

    public interface TalletraVideoCap : ITalletraVideoCap
    {
    }

    public interface ITalletraVideo
    {
    }

    public interface TalletraVideo : ITalletraVideo
    {
    }
}

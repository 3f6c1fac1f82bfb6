/*
 * Exposes a COM coclass to managed code: each member is an extern InternalCall stub that the
 * runtime turns into a call on the COM object created from the class GUID. Factory members hand
 * back IDispatch objects such as images, image lists, rectangles, memories, templates and devices.
 * Later calls such as DiscernBarcode, DiscernOcr, DiscernTempl, BiokeyVerify or EnableFaceRectCrop
 * take those objects back as IDispatch parameters. Strings cross as BSTRs, bools cross as the COM
 * boolean type, and a failing HRESULT surfaces as an exception rather than as a false or zero
 * result. Notifications arrive through the events of the source interface named on the class.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace garvoZo
{
    /// <summary>
    /// ComImport with this Guid makes new TalletraGlobalClass() create the COM object from that
    /// CLSID instead of running managed code. The ComSourceInterfaces argument is a list of event
    /// interface names ended by a double null, so another source interface would go before that
    /// terminator.
    /// </summary>
    [ComImport, Guid("52D1E686-D8D7-4DF2-9A74-8B8F4650BF73"), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("garvoZo._ITalletraGlobalEvents\0\0"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TalletraGlobalClass : ITalletraGlobal, TalletraGlobal, _ITalletraGlobalEvents_Event
    {
        /// <summary>
        /// DispId 1 is the dispatch id a late-bound caller uses for this member, and each DispId in
        /// the class has to stay equal to the server's id. The ids are not contiguous, since 76 is
        /// followed by 78. The returned object is a runtime callable wrapper over an IDispatch
        /// pointer, so it must be cast to a COM interface or called late-bound. The server object
        /// stays alive until the wrapper is released or collected.
        /// </summary>
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateImage([In] int width, [In] int height, [In] int channels);

        /// <summary>
        /// fileName is converted to a BSTR for the call, and a null string reaches the server as a
        /// null BSTR. flag goes through as a plain int, so its meaning is defined entirely by the
        /// server.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateImageFromFile([In, MarshalAs(UnmanagedType.BStr)] string fileName, [In] int flag);

        /// <summary>
        /// Takes no arguments, so the returned list object starts from whatever state the server
        /// gives it; DiscernOcrList later takes such a list as its IDispatch argument.
        /// </summary>
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateImageList();

        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateImageListFromFile([In, MarshalAs(UnmanagedType.BStr)] string fileName, [In] int flag);

        /// <summary>
        /// ftpPath is marshaled as a BSTR and the result comes back as an IDispatch wrapper, the
        /// same pattern as CreateHttp below.
        /// </summary>
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateFtp([In, MarshalAs(UnmanagedType.BStr)] string ftpPath);

        [DispId(6), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateHttp([In, MarshalAs(UnmanagedType.BStr)] string httpPath);

        /// <summary>
        /// The four ints pass by value in the order x, y, xwidth, height, and nothing on the
        /// managed side checks their sign or range.
        /// </summary>
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateRect([In] int x, [In] int y, [In] int xwidth, [In] int height);

        /// <summary>
        /// italic, underline and strike are ints rather than bools, so they cross as 32-bit
        /// integers; font is the only string and comes last.
        /// </summary>
        [DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateTypeface([In] int height, [In] int width, [In] int escap, [In] int orien, [In] int thickness, [In] int italic, [In] int underline, [In] int strike, [In, MarshalAs(UnmanagedType.BStr)] string font);

        [DispId(9), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateMemory();

        /// <summary>
        /// Returns a memory object as IDispatch; objects of this kind are what BiokeyVerify later
        /// takes as pMemory1 and pMemory2.
        /// </summary>
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateMemoryFromFile([In, MarshalAs(UnmanagedType.BStr)] string fileName);

        [DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateTempl([In, MarshalAs(UnmanagedType.BStr)] string templName);

        [DispId(12), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateTemplFromFile([In, MarshalAs(UnmanagedType.BStr)] string fileName, [In] int flag);

        /// <summary>
        /// The whole template data travels as one BSTR. A BSTR carries a length prefix, so embedded
        /// null characters stay in the string rather than ending it.
        /// </summary>
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateTemplFromData([In, MarshalAs(UnmanagedType.BStr)] string data, [In] int flag);

        /// <summary>
        /// The bool result is the COM retval and is marshaled as VARIANT_BOOL by default. A failing
        /// HRESULT throws a COMException instead of returning false, so callers see two distinct
        /// failure paths.
        /// </summary>
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool PlayCaptureVoice();

        [DispId(15), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DelFile([In, MarshalAs(UnmanagedType.BStr)] string fileName);

        /// <summary>
        /// The returned BSTR is copied into a managed string and freed by the marshaler, and a null
        /// BSTR comes back as null. ext is passed through unchanged.
        /// </summary>
        [DispId(16), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTempName([In, MarshalAs(UnmanagedType.BStr)] string ext);

        /// <summary>
        /// filePath and resultPath are both BSTR inputs, so the result is reported only through the
        /// bool and whatever the server writes to resultPath.
        /// </summary>
        [DispId(17), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool QuickOcr([In, MarshalAs(UnmanagedType.BStr)] string filePath, [In, MarshalAs(UnmanagedType.BStr)] string resultPath, [In] int flag);

        /// <summary>
        /// InitDevs and DeinitDevs bracket the device enumeration calls below, and the type and idx
        /// pairs passed to GetDevCount, GetDisplayName, GetFriendlyName, GetTalletraType and
        /// CreateDevice are meant to come from that enumeration.
        /// </summary>
        [DispId(18), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool InitDevs();

        [DispId(19), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DeinitDevs();

        /// <summary>
        /// type is a plain int whose values come from the server, and the count returned bounds
        /// nothing on the managed side.
        /// </summary>
        [DispId(20), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int GetDevCount([In] int type);

        [DispId(21), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetDisplayName([In] int type, [In] int idx);

        [DispId(22), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetFriendlyName([In] int type, [In] int idx);

        [DispId(23), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int GetTalletraType([In] int type, [In] int idx);

        /// <summary>
        /// No check of idx against GetDevCount happens here; an out-of-range pair is left to the
        /// server.
        /// </summary>
        [DispId(24), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateDevice([In] int type, [In] int idx);

        [DispId(25), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool InitIdCard();

        [DispId(26), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DeinitIdCard();

        [DispId(27), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DiscernIdCard();

        [DispId(28), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetIdCardImage([In] int flag);

        [DispId(29), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetIdCardData([In] int flag);

        [DispId(30), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool StopIdCardDiscern();

        [DispId(31), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool InitBarcode();

        [DispId(32), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DeinitBarcode();

        /// <summary>
        /// pImage is passed as an IDispatch pointer. An image wrapper returned by CreateImage or
        /// CreateImageFromFile marshals back as the same server object, while a plain managed
        /// object is exposed through a COM callable wrapper.
        /// </summary>
        [DispId(33), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DiscernBarcode([In, MarshalAs(UnmanagedType.IDispatch)] object pImage);

        [DispId(34), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int GetBarcodeCount();

        /// <summary>
        /// idx is passed as is, so it is up to the caller to keep it consistent with
        /// GetBarcodeCount.
        /// </summary>
        [DispId(35), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int GetBarcodeType([In] int idx);

        [DispId(36), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetBarcodeData([In] int idx);

        [DispId(37), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool InitOcr();

        [DispId(38), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DeinitOcr();

        [DispId(39), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DiscernOcr([In] int flag, [In, MarshalAs(UnmanagedType.IDispatch)] object pImage);

        /// <summary>
        /// Takes an image list rather than a single image, unlike DiscernOcr; the list object is
        /// marshaled as IDispatch.
        /// </summary>
        [DispId(40), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DiscernOcrList([In] int flag, [In, MarshalAs(UnmanagedType.IDispatch)] object pImageList);

        [DispId(41), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int GetOcrPageCount();

        [DispId(42), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int GetOcrBlockCount([In] int page);

        /// <summary>
        /// page and blk are two independent ints; the managed side does not relate them to
        /// GetOcrPageCount or GetOcrBlockCount.
        /// </summary>
        [DispId(43), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int GetOcrBarcodeType([In] int page, [In] int blk);

        [DispId(44), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetOcrPlainText([In] int page);

        [DispId(45), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetOcrData([In] int page, [In] int blk);

        /// <summary>
        /// fileName and flag are forwarded as they are, and the bool result follows the same retval
        /// and exception rules as the other bool members.
        /// </summary>
        [DispId(46), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool SaveOcr([In, MarshalAs(UnmanagedType.BStr)] string fileName, [In] int flag);

        [DispId(47), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool StopOcrDiscern();

        [DispId(48), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool WaitOcrDiscern();

        [DispId(49), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool InitBiokey();

        [DispId(50), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DeinitBiokey();

        [DispId(51), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool GetBiokeyTemplate();

        [DispId(52), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetBiokeyTemplateData();

        [DispId(53), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool StopGetBiokeyTemplate();

        [DispId(54), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool GetBiokeyFeature();

        [DispId(55), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetBiokeyFeatureData();

        [DispId(56), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool StopGetBiokeyFeature();

        /// <summary>
        /// Both arguments are IDispatch objects and the result is an int rather than a bool, so the
        /// caller gets whatever score or code the server returns.
        /// </summary>
        [DispId(57), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int BiokeyVerify([In, MarshalAs(UnmanagedType.IDispatch)] object pMemory1, [In, MarshalAs(UnmanagedType.IDispatch)] object pMemory2);

        [DispId(58), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool InitTemplOcr();

        [DispId(59), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DeinitTemplOcr();

        /// <summary>
        /// pImage and pTempl are both passed as IDispatch, so an image wrapper and a template
        /// wrapper from CreateTempl, CreateTemplFromFile or CreateTemplFromData fit here directly.
        /// </summary>
        [DispId(60), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DiscernTempl([In, MarshalAs(UnmanagedType.IDispatch)] object pImage, [In, MarshalAs(UnmanagedType.IDispatch)] object pTempl);

        [DispId(61), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetTemplResult();

        [DispId(62), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool StopTemplDiscern();

        [DispId(63), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool WaitTemplDiscern();

        [DispId(64), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool InitReader();

        [DispId(65), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DeinitReader();

        [DispId(66), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool ReaderStart();

        [DispId(67), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ReaderGetCpuId();

        [DispId(68), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool ReaderStop();

        [DispId(69), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ReaderGetCpuCreditCardNumber();

        [DispId(70), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ReaderGetMemoryId();

        [DispId(71), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ReaderGetM1Id();

        [DispId(72), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CreateDir([In, MarshalAs(UnmanagedType.BStr)] string dirPath);

        [DispId(73), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool RemoveDir([In, MarshalAs(UnmanagedType.BStr)] string dirPath);

        /// <summary>
        /// lang is an int, with no enum on the managed side to limit its values.
        /// </summary>
        [DispId(74), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool SetOcrLanguage([In] int lang);

        [DispId(75), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool SetTemplOcrLanguage([In] int lang);

        [DispId(76), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool ReadIdCard();

        [DispId(78), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateImageFromBase64([In, MarshalAs(UnmanagedType.BStr)] string base64, [In] int flag);

        [DispId(79), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool MagneticCardInit();

        [DispId(80), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool MagneticCardDeinit();

        [DispId(81), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool MagneticCardReaderStart();

        [DispId(82), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool MagneticCardReaderStop();

        [DispId(83), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string MagneticCardGetData([In] int type);

        [DispId(84), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string MagneticCardGetNumber();

        [DispId(85), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool InitFaceDetect();

        [DispId(86), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DeinitFaceDetect();

        /// <summary>
        /// These parameters have no [In] attribute, but by-value parameters are in-only by default,
        /// so they marshal like the other IDispatch inputs.
        /// </summary>
        [DispId(87), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int DiscernFaceDetect([MarshalAs(UnmanagedType.IDispatch)] object pImage1, [MarshalAs(UnmanagedType.IDispatch)] object pImage2);

        [DispId(88), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetBiokeyImg();

        [DispId(89), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetFaceRect([In, MarshalAs(UnmanagedType.IDispatch)] object image);

        [DispId(90), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool VideoCapInit();

        [DispId(91), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreatVideoCap();

        [DispId(92), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int VideoCapGetAudioDevNum();

        [DispId(93), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string VideoCapGetAudioDevName([In] int devIndex);

        [DispId(94), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int GetPrinterCount();

        [DispId(95), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetPrinterName([In] int idx);

        [DispId(96), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ReaderGetQuickPassData([In] int type);

        [DispId(97), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetIdCardFingerprint();

        [DispId(98), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool EnableFaceRectCrop([In, MarshalAs(UnmanagedType.IDispatch)] object pVideo, [In] int flag);

        [DispId(99), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DisableFaceRectCrop([In, MarshalAs(UnmanagedType.IDispatch)] object pVideo);

        [DispId(100), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CpuGetBankCardTrack();

        /// <summary>
        /// Returns an int count; each index passed to CpuGetankCardRecord is forwarded without a
        /// bounds check.
        /// </summary>
        [DispId(101), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int CpuGetRecordNumber();

        [DispId(102), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CpuGetankCardRecord([In] int index);

        [DispId(103), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ReaderGetSocialCardData([In] int type);

        [DispId(104), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool InitShenZhenTong();

        [DispId(105), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool DeinitShenZhenTong();

        [DispId(106), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool StartShenZhenTongCard();

        [DispId(107), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool StopShenZhenTongCard();

        [DispId(108), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetShenZhenTongNumber();

        [DispId(109), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetShenZhenTongAmount();

        [DispId(110), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int GetShenZhenTongCardRecordNumber();

        [DispId(111), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetShenZhenTongCardRecord([In] int index);

        /// <summary>
        /// This is the string form of BiokeyVerify: both inputs cross as BSTRs instead of IDispatch
        /// memory objects, and the int result is returned unchanged.
        /// </summary>
        [DispId(112), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int BiokeyVerifyFromString([In, MarshalAs(UnmanagedType.BStr)] string str1, [In, MarshalAs(UnmanagedType.BStr)] string str2);

        /// <summary>
        /// open marshals as VARIANT_BOOL, so true crosses as -1 rather than 1.
        /// </summary>
        [DispId(113), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool SetSoftDog([In] bool open);

        /// <summary>
        /// len is passed as an int, and the key comes back as a managed string copied from the
        /// returned BSTR.
        /// </summary>
        [DispId(114), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetKeyFromSoftDog([In] int len);

        // Events of the source interface _ITalletraGlobalEvents.
        public virtual extern event _ITalletraGlobalEvents_DevChangeEventHandler DevChange;
        /// <summary>
        /// Handlers are attached through the _ITalletraGlobalEvents_Event interface the class
        /// implements, so each delegate type here must match that interface's event declaration.
        /// </summary>
        public virtual extern event _ITalletraGlobalEvents_IdCardEventHandler IdCard;
        public virtual extern event _ITalletraGlobalEvents_OcrEventHandler Ocr;
        public virtual extern event _ITalletraGlobalEvents_ArrivalEventHandler Arrival;
        public virtual extern event _ITalletraGlobalEvents_TouchEventHandler Touch;
        public virtual extern event _ITalletraGlobalEvents_MoveDetecEventHandler MoveDetec;
        public virtual extern event _ITalletraGlobalEvents_BiokeyEventHandler Biokey;
        public virtual extern event _ITalletraGlobalEvents_TemplOcrEventHandler TemplOcr;
        public virtual extern event _ITalletraGlobalEvents_ReaderEventHandler Reader;
        public virtual extern event _ITalletraGlobalEvents_MagneticCardEventHandler MagneticCard;
        /// <summary>
        /// This is the last event declared for the source interface listed on the class attribute.
        /// </summary>
        public virtual extern event _ITalletraGlobalEvents_ShenZhenTongEventHandler ShenZhenTong;
    }
}

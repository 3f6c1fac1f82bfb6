/*
 * Declares the managed view of an existing dual COM interface, so that .NET code can drive a
 * native component through a runtime-callable wrapper. Its members fall into factory methods that
 * return new late-bound IDispatch objects, file and temp-name helpers, and groups of calls named
 * by feature. Most groups start with an Init call, then do work and read results through counts
 * and indexed getters, and end with a Deinit call. The interface keeps no state of its own: every
 * call crosses into the native object, which holds any results between calls. Nothing here
 * enforces the order of those calls.
 */
namespace garvoZo
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// A dual interface can be called early-bound through its vtable in the order the members are
    /// declared here, or late-bound through IDispatch using the DispId values. Both must match the
    /// native type library, so inserting, removing or reordering members shifts the vtable slots
    /// and calls the wrong native method.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("B93B9CBA-CD08-4E6E-BAED-6457F4E3FC5D")]
    [ComImport()]
    public interface ITalletraGlobal
    {
        /// <summary>
        /// The method has no PreserveSig, so a failing HRESULT from the native side is thrown as a
        /// COMException. The declared return is the method's retval, marshaled as an IDispatch
        /// pointer and surfaced as a plain object that callers reach through dynamic or by casting
        /// to another imported interface.
        /// </summary>
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateImage([In()] int width, [In()] int height, [In()] int channels);
        
        /// <summary>
        /// The file name goes across as a BSTR allocated by the marshaler. The flag integer is
        /// passed through untouched, so its meaning lives entirely in the native component.
        /// </summary>
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateImageFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string fileName, [In()] int flag);
        
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateImageList();
        
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateImageListFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string fileName, [In()] int flag);
        
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateFtp([In()] [MarshalAs(UnmanagedType.BStr)] string ftpPath);
        
        [DispId(6)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateHttp([In()] [MarshalAs(UnmanagedType.BStr)] string httpPath);
        
        [DispId(7)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateRect([In()] int x, [In()] int y, [In()] int xwidth, [In()] int height);
        
        /// <summary>
        /// The nine arguments are positional and all but the last are plain integers, so swapping
        /// any two compiles silently but changes what the native side receives. Only the font name
        /// is marshaled as a BSTR.
        /// </summary>
        [DispId(8)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateTypeface([In()] int height, [In()] int width, [In()] int escap, [In()] int orien, [In()] int thickness, [In()] int italic, [In()] int underline, [In()] int strike, [In()] [MarshalAs(UnmanagedType.BStr)] string font);
        
        [DispId(9)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateMemory();
        
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateMemoryFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string fileName);
        
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateTempl([In()] [MarshalAs(UnmanagedType.BStr)] string templName);
        
        [DispId(12)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateTemplFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string fileName, [In()] int flag);
        
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateTemplFromData([In()] [MarshalAs(UnmanagedType.BStr)] string data, [In()] int flag);
        
        /// <summary>
        /// A bool result in a COM interface is marshaled as VARIANT_BOOL by default. A false return
        /// is therefore an ordinary reported outcome, separate from a failing HRESULT, which throws
        /// instead.
        /// </summary>
        [DispId(14)]
        bool PlayCaptureVoice();
        
        [DispId(15)]
        bool DelFile([In()] [MarshalAs(UnmanagedType.BStr)] string fileName);
        
        [DispId(16)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTempName([In()] [MarshalAs(UnmanagedType.BStr)] string ext);
        
        [DispId(17)]
        bool QuickOcr([In()] [MarshalAs(UnmanagedType.BStr)] string filePath, [In()] [MarshalAs(UnmanagedType.BStr)] string resultPath, [In()] int flag);
        
        [DispId(18)]
        bool InitDevs();
        
        [DispId(19)]
        bool DeinitDevs();
        
        /// <summary>
        /// The type argument selects a category, and this count pairs with the idx parameters of
        /// GetDisplayName, GetFriendlyName, GetTalletraType and CreateDevice. No bounds are checked
        /// on this side, so an out-of-range idx is handled however the native code chooses.
        /// </summary>
        [DispId(20)]
        int GetDevCount([In()] int type);
        
        [DispId(21)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetDisplayName([In()] int type, [In()] int idx);
        
        [DispId(22)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetFriendlyName([In()] int type, [In()] int idx);
        
        [DispId(23)]
        int GetTalletraType([In()] int type, [In()] int idx);
        
        [DispId(24)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateDevice([In()] int type, [In()] int idx);
        
        [DispId(25)]
        bool InitIdCard();
        
        [DispId(26)]
        bool DeinitIdCard();
        
        [DispId(27)]
        bool DiscernIdCard();
        
        [DispId(28)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetIdCardImage([In()] int flag);
        
        [DispId(29)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetIdCardData([In()] int flag);
        
        [DispId(30)]
        bool StopIdCardDiscern();
        
        [DispId(31)]
        bool InitBarcode();
        
        [DispId(32)]
        bool DeinitBarcode();
        
        /// <summary>
        /// The image travels as an IDispatch pointer, so any COM object compiles here. Only the
        /// bool comes back, and barcode details are read afterwards through the count and per-index
        /// getters below.
        /// </summary>
        [DispId(33)]
        bool DiscernBarcode([In()] [MarshalAs(UnmanagedType.IDispatch)] object pImage);
        
        [DispId(34)]
        int GetBarcodeCount();
        
        [DispId(35)]
        int GetBarcodeType([In()] int idx);
        
        [DispId(36)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetBarcodeData([In()] int idx);
        
        [DispId(37)]
        bool InitOcr();
        
        [DispId(38)]
        bool DeinitOcr();
        
        [DispId(39)]
        bool DiscernOcr([In()] int flag, [In()] [MarshalAs(UnmanagedType.IDispatch)] object pImage);
        
        /// <summary>
        /// The argument is a list object rather than a single image, but OCR results are still read
        /// through the same page and block getters as DiscernOcr.
        /// </summary>
        [DispId(40)]
        bool DiscernOcrList([In()] int flag, [In()] [MarshalAs(UnmanagedType.IDispatch)] object pImageList);
        
        [DispId(41)]
        int GetOcrPageCount();
        
        /// <summary>
        /// Blocks are addressed per page, so a caller walks pages up to GetOcrPageCount and then
        /// blocks up to this count for each page.
        /// </summary>
        [DispId(42)]
        int GetOcrBlockCount([In()] int page);
        
        [DispId(43)]
        int GetOcrBarcodeType([In()] int page, [In()] int blk);
        
        [DispId(44)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOcrPlainText([In()] int page);
        
        [DispId(45)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOcrData([In()] int page, [In()] int blk);
        
        [DispId(46)]
        bool SaveOcr([In()] [MarshalAs(UnmanagedType.BStr)] string fileName, [In()] int flag);
        
        [DispId(47)]
        bool StopOcrDiscern();
        
        /// <summary>
        /// Stop and Wait sit beside the Discern calls, so a Discern call may still be running when
        /// it returns; these let the caller cancel it or block until it finishes.
        /// </summary>
        [DispId(48)]
        bool WaitOcrDiscern();
        
        [DispId(49)]
        bool InitBiokey();
        
        [DispId(50)]
        bool DeinitBiokey();
        
        [DispId(51)]
        bool GetBiokeyTemplate();
        
        [DispId(52)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetBiokeyTemplateData();
        
        [DispId(53)]
        bool StopGetBiokeyTemplate();
        
        [DispId(54)]
        bool GetBiokeyFeature();
        
        [DispId(55)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetBiokeyFeatureData();
        
        [DispId(56)]
        bool StopGetBiokeyFeature();
        
        /// <summary>
        /// Both arguments go in as IDispatch pointers and an integer comes back, unlike the bool
        /// results of the other biokey calls. Its meaning is defined only by the native component.
        /// </summary>
        [DispId(57)]
        int BiokeyVerify([In()] [MarshalAs(UnmanagedType.IDispatch)] object pMemory1, [In()] [MarshalAs(UnmanagedType.IDispatch)] object pMemory2);
        
        [DispId(58)]
        bool InitTemplOcr();
        
        [DispId(59)]
        bool DeinitTemplOcr();
        
        [DispId(60)]
        bool DiscernTempl([In()] [MarshalAs(UnmanagedType.IDispatch)] object pImage, [In()] [MarshalAs(UnmanagedType.IDispatch)] object pTempl);
        
        [DispId(61)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetTemplResult();
        
        [DispId(62)]
        bool StopTemplDiscern();
        
        [DispId(63)]
        bool WaitTemplDiscern();
        
        [DispId(64)]
        bool InitReader();
        
        [DispId(65)]
        bool DeinitReader();
        
        [DispId(66)]
        bool ReaderStart();
        
        [DispId(67)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ReaderGetCpuId();
        
        [DispId(68)]
        bool ReaderStop();
        
        [DispId(69)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ReaderGetCpuCreditCardNumber();
        
        [DispId(70)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ReaderGetMemoryId();
        
        [DispId(71)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ReaderGetM1Id();
        
        [DispId(72)]
        bool CreateDir([In()] [MarshalAs(UnmanagedType.BStr)] string dirPath);
        
        [DispId(73)]
        bool RemoveDir([In()] [MarshalAs(UnmanagedType.BStr)] string dirPath);
        
        [DispId(74)]
        bool SetOcrLanguage([In()] int lang);
        
        [DispId(75)]
        bool SetTemplOcrLanguage([In()] int lang);
        
        [DispId(76)]
        bool ReadIdCard();
        
        [DispId(78)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateImageFromBase64([In()] [MarshalAs(UnmanagedType.BStr)] string base64, [In()] int flag);
        
        [DispId(79)]
        bool MagneticCardInit();
        
        [DispId(80)]
        bool MagneticCardDeinit();
        
        [DispId(81)]
        bool MagneticCardReaderStart();
        
        [DispId(82)]
        bool MagneticCardReaderStop();
        
        [DispId(83)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MagneticCardGetData([In()] int type);
        
        [DispId(84)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MagneticCardGetNumber();
        
        [DispId(85)]
        bool InitFaceDetect();
        
        [DispId(86)]
        bool DeinitFaceDetect();
        
        /// <summary>
        /// These parameters carry no In attribute, but by-value parameters are marshaled in only by
        /// default, so they behave like the rest.
        /// </summary>
        [DispId(87)]
        int DiscernFaceDetect([MarshalAs(UnmanagedType.IDispatch)] object pImage1, [MarshalAs(UnmanagedType.IDispatch)] object pImage2);
        
        [DispId(88)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetBiokeyImg();
        
        [DispId(89)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetFaceRect([In()] [MarshalAs(UnmanagedType.IDispatch)] object image);
        
        [DispId(90)]
        bool VideoCapInit();
        
        [DispId(91)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreatVideoCap();
        
        [DispId(92)]
        int VideoCapGetAudioDevNum();
        
        [DispId(93)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string VideoCapGetAudioDevName([In()] int devIndex);
        
        [DispId(94)]
        int GetPrinterCount();
        
        [DispId(95)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPrinterName([In()] int idx);
        
        [DispId(96)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ReaderGetQuickPassData([In()] int type);
        
        [DispId(97)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetIdCardFingerprint();
        
        [DispId(98)]
        bool EnableFaceRectCrop([In()] [MarshalAs(UnmanagedType.IDispatch)] object pVideo, [In()] int flag);
        
        [DispId(99)]
        bool DisableFaceRectCrop([In()] [MarshalAs(UnmanagedType.IDispatch)] object pVideo);
        
        [DispId(100)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CpuGetBankCardTrack();
        
        [DispId(101)]
        int CpuGetRecordNumber();
        
        /// <summary>
        /// The index pairs with the count from CpuGetRecordNumber, and the record comes back as a
        /// BSTR converted to a managed string.
        /// </summary>
        [DispId(102)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CpuGetankCardRecord([In()] int index);
        
        [DispId(103)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ReaderGetSocialCardData([In()] int type);
        
        [DispId(104)]
        bool InitShenZhenTong();
        
        [DispId(105)]
        bool DeinitShenZhenTong();
        
        [DispId(106)]
        bool StartShenZhenTongCard();
        
        [DispId(107)]
        bool StopShenZhenTongCard();
        
        [DispId(108)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetShenZhenTongNumber();
        
        [DispId(109)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetShenZhenTongAmount();
        
        [DispId(110)]
        int GetShenZhenTongCardRecordNumber();
        
        /// <summary>
        /// This indexed getter pairs with GetShenZhenTongCardRecordNumber in the same
        /// count-then-index pattern used elsewhere.
        /// </summary>
        [DispId(111)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetShenZhenTongCardRecord([In()] int index);
        
        /// <summary>
        /// The two inputs are strings, whereas BiokeyVerify takes two IDispatch pointers, but both
        /// return an integer result.
        /// </summary>
        [DispId(112)]
        int BiokeyVerifyFromString([In()] [MarshalAs(UnmanagedType.BStr)] string str1, [In()] [MarshalAs(UnmanagedType.BStr)] string str2);
        
        /// <summary>
        /// The managed bool argument is marshaled as VARIANT_BOOL, matching how bool results are
        /// returned.
        /// </summary>
        [DispId(113)]
        bool SetSoftDog([In()] bool open);
        
        /// <summary>
        /// The length is passed as given. The returned key is a BSTR that the marshaler copies into
        /// a managed string and then frees.
        /// </summary>
        [DispId(114)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetKeyFromSoftDog([In()] int len);
    }
}

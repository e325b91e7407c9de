/*
 * Wraps a COM image viewer control so managed code can call it: each member is an extern stub with
 * no managed body, and the runtime routes every call to the COM object created for the class GUID.
 * Strings cross the boundary as BSTRs, colors as 32-bit OLE_COLOR values, buffers and streams as
 * VARIANT or IUnknown arguments, and bitmaps as int handles. Because parameterless getters such as
 * GetTotalPage, GetTIFCount or OCRGetRecognizedCharCount take no input, they can only answer from
 * state kept inside the COM instance, so their results depend on which calls were made earlier on
 * the same object. The overall workflow is load, transform or draw, then save, print or export,
 * all against that one shared instance.
 */
namespace SCRIBBLELib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using stdole;
    
    
    /// <summary>
    /// ComImport with this Guid means that `new ImageViewerClass()` asks COM to create the object
    /// registered under that CLSID; if nothing is registered under it, construction throws a
    /// COMException instead of returning an object. ClassInterfaceType.None means no class
    /// interface is generated, so late-bound callers reach the members through the implemented
    /// interfaces. FControl marks the type as a control and FCanCreate marks it as creatable. The
    /// ComSourceInterfaces string names the outgoing event interface in the standard form: names
    /// separated by a null character, with the list ended by two nulls.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl), Guid("E589DA78-AD4C-4FC5-B6B9-9E47B110679E"), ComSourceInterfaces("SCRIBBLELib._DImageViewerEvents\0\0")]
    public class ImageViewerClass : _DImageViewer, ImageViewer, _DImageViewerEvents_Event
    {
        /// <summary>
        /// Every member follows the same pattern: InternalCall plus extern leaves the body to the
        /// runtime, which forwards the call to the matching COM slot; PreserveSig keeps the
        /// signature exactly as written; and DispId gives the dispatch number used for late-bound
        /// calls. The DispIds ascend through this file from 77 here to 287 on the last member, so
        /// adding or reordering members must keep each number matched to the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(77)]
        public virtual extern void Rotate90();
        /// <summary>
        /// Both strings travel as BSTRs, and a null C# string is passed as a null BSTR rather than
        /// an empty one. The short result is handed back unchanged, so callers must interpret the
        /// status value themselves; no exception is raised for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(78)]
        public virtual extern short Save([MarshalAs(UnmanagedType.BStr)] string strFileName, [MarshalAs(UnmanagedType.BStr)] string strFileType);
        /// <summary>
        /// The position is returned as a 16-bit short, so it can only range from -32768 to 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(79)]
        public virtual extern short GetHorzScrollBarPos();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(80)]
        public virtual extern short GetVertScrollBarPos();
        /// <summary>
        /// Both coordinates are shorts, so an int position must be cast before the call. For
        /// example, (short)40000 wraps to -25536 rather than failing, so callers should range-check
        /// values first.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(81)]
        public virtual extern void SetScrollBarPos(short x, short y);
        /// <summary>
        /// A C# bool in a COM call is marshaled by default as VARIANT_BOOL, which means true is
        /// sent as -1 and false as 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(82)]
        public virtual extern short PrintImage(bool bShow);
        /// <summary>
        /// OLE_COLOR uses the COLORREF byte layout 0x00BBGGRR, so pure red is 0x000000FF (255) and
        /// pure blue is 0x00FF0000. The uint type keeps values with the high bit set positive
        /// instead of turning them negative.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(83)]
        public virtual extern void SetBackgroundColor([ComAliasName("stdole.OLE_COLOR")] uint bgColor);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(84)]
        public virtual extern void Redraw();
        /// <summary>
        /// The page number is a short, which caps the addressable page at 32767; the file name is
        /// passed as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(85)]
        public virtual extern short LoadMultiPage([MarshalAs(UnmanagedType.BStr)] string strFileName, short iPage);
        /// <summary>
        /// This getter takes no arguments, so its count must come from whatever the instance loaded
        /// last, for example through LoadMultiPage.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(86)]
        public virtual extern short GetTotalPage();
        /// <summary>
        /// This has the same contract as Save, plus two short target dimensions. Each dimension is
        /// limited to 32767, so larger sizes cannot be requested.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(87)]
        public virtual extern short SaveBySize([MarshalAs(UnmanagedType.BStr)] string strFileName, [MarshalAs(UnmanagedType.BStr)] string strFileType, short iUserWidth, short iUserHeight);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(88)]
        public virtual extern void Rotate180();
        /// <summary>
        /// The returned COM interface pointer is wrapped in a runtime callable wrapper typed as
        /// StdPicture. A null interface pointer comes back as null, so callers should check before
        /// using the result.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(89)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern StdPicture Copy2PictureBox();
        /// <summary>
        /// The bitmap handle comes back as a 32-bit int. Of the members in this file,
        /// DrawImageHBITMAP and DeleteBitmapHandle accept handles of that same type.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(90)]
        public virtual extern int Copy2HBITMAP();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(91)]
        public virtual extern bool Copy2Clipboard();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(92)]
        public virtual extern short PrintImage2Printer([MarshalAs(UnmanagedType.BStr)] string strPrintName);
        /// <summary>
        /// AddTIF, SaveTIF, GetTIFCount, GetTIFFileName, RemoveTIF and RemoveAllTIF work as a
        /// group. Only AddTIF and the index-based calls take inputs, so the list these operate on
        /// is held inside the COM instance between calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(93)]
        public virtual extern bool AddTIF([MarshalAs(UnmanagedType.BStr)] string strFileName);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(94)]
        public virtual extern bool SaveTIF([MarshalAs(UnmanagedType.BStr)] string strFileName);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(95)]
        public virtual extern short GetTIFCount();
        /// <summary>
        /// The index is a short, matching the short returned by GetTIFCount. The returned BSTR is
        /// converted to a managed string by the marshaler.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(96)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTIFFileName(short iIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(97)]
        public virtual extern bool RemoveTIF(short iIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(98)]
        public virtual extern void RemoveAllTIF();
        /// <summary>
        /// This method takes both a source path and a PDF path, and it does not depend on any image
        /// already loaded in the viewer through its own arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(99)]
        public virtual extern short Image2PDF([MarshalAs(UnmanagedType.BStr)] string strSourceFile, [MarshalAs(UnmanagedType.BStr)] string strPDFFile);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(100)]
        public virtual extern void Rotate270();
        /// <summary>
        /// Unlike Rotate90, Rotate180 and Rotate270, this overload takes the amount as a short; the
        /// range of accepted values is decided on the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(101)]
        public virtual extern void Rotate(short iValue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(102)]
        public virtual extern bool PasteFromClipboard();
        /// <summary>
        /// The style is a short, and the two colors use the OLE_COLOR layout 0x00BBGGRR described
        /// above.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(103)]
        public virtual extern void SetHashBrushValue(short iBrushStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrForeColor, [ComAliasName("stdole.OLE_COLOR")] uint clrBackColor);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(104)]
        public virtual extern void SetOutlineTextBackColor([ComAliasName("stdole.OLE_COLOR")] uint clrBack);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(105)]
        public virtual extern void SetOutlineTextBorderColor([ComAliasName("stdole.OLE_COLOR")] uint clrBorder);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(106)]
        public virtual extern void SetTextureBrushImage([MarshalAs(UnmanagedType.BStr)] string strImage);
        /// <summary>
        /// The object is marshaled as an IUnknown pointer. It must therefore be a COM object or a
        /// COM-visible managed object; WriteBinary uses the same convention.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(107)]
        public virtual extern bool ReadBinary([MarshalAs(UnmanagedType.IUnknown)] object pField);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(108)]
        public virtual extern bool WriteBinary([MarshalAs(UnmanagedType.IUnknown)] object pField);
        /// <summary>
        /// This is the inbound counterpart to Copy2PictureBox. It takes a StdPicture interface, so
        /// a picture obtained from that method can be passed back unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(109)]
        public virtual extern void ImportFromPictureBox([MarshalAs(UnmanagedType.Interface)] StdPicture pic);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(110)]
        public virtual extern void AddBorder(short iBorderWidth, [ComAliasName("stdole.OLE_COLOR")] uint clrBorder);
        /// <summary>
        /// Two OLE_COLOR endpoints and a short mode select the gradient. Like AddBorder, the width
        /// is a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(111)]
        public virtual extern void AddGradientBorder(short iBorderWidth, [ComAliasName("stdole.OLE_COLOR")] uint clrColor1, [ComAliasName("stdole.OLE_COLOR")] uint clrColor2, short iGradientMode);
        /// <summary>
        /// Exif access is index-based: the count from this getter bounds the short index passed to
        /// GetExifTagsName and GetExifTagsValue, which refer to the same entry when given the same
        /// index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(112)]
        public virtual extern short GetExifTagsCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(113)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetExifTagsName(short index);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(114)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetExifTagsValue(short index);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(115)]
        public virtual extern void InvertColor();
        /// <summary>
        /// This looks up the tag by name rather than by the index used by the getters above, and it
        /// reports the outcome as a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(116)]
        public virtual extern bool SetExifStringValue([MarshalAs(UnmanagedType.BStr)] string strTagName, [MarshalAs(UnmanagedType.BStr)] string strValue);
        /// <summary>
        /// Each color channel gets its own short. Hue and Ligthness follow the same three-channel
        /// pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(117)]
        public virtual extern void Brightness(short iRed, short iGreen, short iBlue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(118)]
        public virtual extern void Contrast(short iValue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(119)]
        public virtual extern void Saturation(short iValue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(120)]
        public virtual extern void Hue(short iRed, short iGreen, short iBlue);
        /// <summary>
        /// Gamma is the only adjustment in this group that takes a double, so fractional values
        /// such as 0.8 are passed through unrounded.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(121)]
        public virtual extern void Gamma(double iValue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(122)]
        public virtual extern void Ligthness(short iRed, short iGreen, short iBlue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(123)]
        public virtual extern void DeSaturation();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(124)]
        public virtual extern void Sharpen();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(125)]
        public virtual extern void AntiNoise(short iValue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(126)]
        public virtual extern void Diffuse(short iValue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(127)]
        public virtual extern void Emboss(short iValue, short iDirection);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(128)]
        public virtual extern void Mosaic(short iType, short iValue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(129)]
        public virtual extern void Monochrome(short iBrightness, [ComAliasName("stdole.OLE_COLOR")] uint clrColor1, [ComAliasName("stdole.OLE_COLOR")] uint clrColor2);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(130)]
        public virtual extern void FocalBW(short iRadius1, short iRadius2, short iX, short iY);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(131)]
        public virtual extern void SharpenEdge(short iValue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(132)]
        public virtual extern void Twirl(short iDegress);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(133)]
        public virtual extern void Noise(short iValue, short iType);
        /// <summary>
        /// The scroll code is a short that is forwarded as is; HScroll uses the same convention for
        /// the other axis.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(134)]
        public virtual extern void VScroll(short iSBCode);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(135)]
        public virtual extern void HScroll(short iSBCode);
        /// <summary>
        /// The thumbnail size is given in shorts, and the OLE_COLOR argument fills any area not
        /// covered by the image. The short result must be interpreted by the caller, as with Save.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(136)]
        public virtual extern short CreateThumbnail([MarshalAs(UnmanagedType.BStr)] string strFileName, [MarshalAs(UnmanagedType.BStr)] string strFileType, short iThumbnailWidth, short iThumbnailHeight, [ComAliasName("stdole.OLE_COLOR")] uint clrBackColor);
        /// <summary>
        /// The stream is passed as an IUnknown pointer, so the argument must be a COM object or a
        /// COM-visible managed object.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(137)]
        public virtual extern bool LoadFromStream([MarshalAs(UnmanagedType.IUnknown)] object pStream);
        /// <summary>
        /// The URL travels as a BSTR together with a short page number, the same page type that
        /// LoadMultiPage uses.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(138)]
        public virtual extern bool LoadImageFromURL([MarshalAs(UnmanagedType.BStr)] string strURL, short iPageNo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(139)]
        public virtual extern void ZoomIn();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(140)]
        public virtual extern void ZoomOut();
        /// <summary>
        /// The four ints are passed by reference so the COM side can write the rectangle back into
        /// the caller's variables. C# requires them to be assigned before the call, for example
        /// `int l = 0, t = 0, w = 0, h = 0; GetSelectionRect(ref l, ref t, ref w, ref h);`.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(141)]
        public virtual extern void GetSelectionRect(ref int iLeft, ref int iTop, ref int iWidth, ref int iHeight);
        /// <summary>
        /// This crop takes no rectangle, so any area it uses must come from state already held by
        /// the instance. The Crop2ImageFile, Crop2HBITMAP and Crop2Clipboard variants likewise take
        /// no rectangle.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(142)]
        public virtual extern bool Crop();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(143)]
        public virtual extern short Crop2ImageFile([MarshalAs(UnmanagedType.BStr)] string strFileName, [MarshalAs(UnmanagedType.BStr)] string strFileType);
        /// <summary>
        /// This returns an int handle of the same type as Copy2HBITMAP.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(144)]
        public virtual extern int Crop2HBITMAP();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(145)]
        public virtual extern bool Crop2Clipboard();
        /// <summary>
        /// The TIF file operations below name their files explicitly as BSTR paths and take short
        /// page numbers, so they do not rely on a currently loaded image through their arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(146)]
        public virtual extern bool TIFDeletePage([MarshalAs(UnmanagedType.BStr)] string strFileName, short iPageNo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(147)]
        public virtual extern bool TIFMerge([MarshalAs(UnmanagedType.BStr)] string strTIFFile1, [MarshalAs(UnmanagedType.BStr)] string strTIFFile2, [MarshalAs(UnmanagedType.BStr)] string strOutputTIFFile);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(148)]
        public virtual extern bool TIFSplit([MarshalAs(UnmanagedType.BStr)] string strSourceTIFFile, short iStartFromPageNo, [MarshalAs(UnmanagedType.BStr)] string strOutputTIFFile1, [MarshalAs(UnmanagedType.BStr)] string strOutputTIFFile2);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(149)]
        public virtual extern bool TIFAddPage([MarshalAs(UnmanagedType.BStr)] string strSourceTIFFile, short iInsertAtPageNo, [MarshalAs(UnmanagedType.BStr)] string strAppendTIFFile);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(150)]
        public virtual extern bool TIFSwap([MarshalAs(UnmanagedType.BStr)] string strSourceTIFFile, short iPage1, short iPage2);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(151)]
        public virtual extern void ResetDefaultImage(bool bReDraw);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(152)]
        public virtual extern bool BackupCurrentImage();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(153)]
        public virtual extern void ClearSelectionRect();
        /// <summary>
        /// The int parameters match the outputs of GetSelectionRect, so a rectangle read from that
        /// method can be passed straight back in here.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(154)]
        public virtual extern void DrawSelectionRect(int iLeft, int iTop, int iWidth, int iHeight);
        /// <summary>
        /// MarshalAs Struct sends the object as a VARIANT. A managed byte[] therefore arrives as a
        /// SAFEARRAY of unsigned bytes (VT_ARRAY | VT_UI1).
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(155)]
        public virtual extern bool LoadFromByteArray([MarshalAs(UnmanagedType.Struct)] object pBuffer);
        /// <summary>
        /// Here the page number is an int rather than the short used by the other TIF page members,
        /// so values above 32767 fit. AddAnnFromTextFile has the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(156)]
        public virtual extern bool SaveAnn2TextFile([MarshalAs(UnmanagedType.BStr)] string strTIFFfile, int iPageNo, [MarshalAs(UnmanagedType.BStr)] string strOutputTextFile);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(157)]
        public virtual extern bool AddAnnFromTextFile([MarshalAs(UnmanagedType.BStr)] string strTIFFfile, int iPageNo, [MarshalAs(UnmanagedType.BStr)] string strAnnTextFile);
        /// <summary>
        /// This parameterless double getter reports scale held by the instance; GetScaleY is the
        /// matching call for the other axis.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(158)]
        public virtual extern double GetScaleX();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(159)]
        public virtual extern double GetScaleY();
        /// <summary>
        /// Every per-character OCR getter takes an int index, the same type that
        /// OCRGetRecognizedCharCount returns. Reading the same index from the Left, Top, Right and
        /// Bottom getters gives one character's bounds.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(160)]
        public virtual extern int OCRGetRecognizedCharBottom(int iCharIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(161)]
        public virtual extern int OCRGetRecognizedCharCode(int iCharIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(162)]
        public virtual extern int OCRGetRecognizedCharConfidence(int iCharIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(163)]
        public virtual extern int OCRGetRecognizedCharCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(164)]
        public virtual extern int OCRGetRecognizedCharLeft(int iCharIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(165)]
        public virtual extern int OCRGetRecognizedCharLine(int iCharIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(166)]
        public virtual extern int OCRGetRecognizedCharRight(int iCharIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(167)]
        public virtual extern int OCRGetRecognizedCharSpaces(int iCharIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(168)]
        public virtual extern int OCRGetRecognizedCharTop(int iCharIndex);
        /// <summary>
        /// The text is returned as a BSTR, converted to a managed string, and built from state left
        /// by an earlier scan, since the method takes no input.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(169)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string OCRGetRecognizedText();
        /// <summary>
        /// This parameterless bool lets a caller poll the instance's scanning state. It is
        /// marshaled as VARIANT_BOOL and arrives in managed code as an ordinary bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(170)]
        public virtual extern bool OCRIsRecognizing();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(171)]
        public virtual extern bool OCRSaveRecognizedText([MarshalAs(UnmanagedType.BStr)] string strTextFile);
        /// <summary>
        /// The int rectangle parameters have the same types as the outputs of GetSelectionRect, so
        /// a user selection can be forwarded directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(172)]
        public virtual extern void OCRSetRect(int iLeft, int iTop, int iWidth, int iHeight);
        /// <summary>
        /// The dictionary type is a short and the path is a BSTR; the short result must be
        /// interpreted by the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(173)]
        public virtual extern short OCRStartScan(short iDictionaryType, [MarshalAs(UnmanagedType.BStr)] string strDictionaryPath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(174)]
        public virtual extern void OCRStopScan();
        /// <summary>
        /// The page range is given as two ints. The two trailing bools are positional and of the
        /// same type, so swapping them still compiles but changes the meaning of the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(175)]
        public virtual extern bool PDFExtractText([MarshalAs(UnmanagedType.BStr)] string strInputPDFFile, [MarshalAs(UnmanagedType.BStr)] string strOutputTextFile, int iStartPage, int iEndPage, bool bKeepLayout, bool bKeepStreamOrder);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(176)]
        public virtual extern void ConvertTo16bppRGB555();
        /// <summary>
        /// This takes the same dictionary arguments as OCRStartScan and adds an output PDF path;
        /// OCR2SearchablePDF has the same signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(177)]
        public virtual extern short OCR2SearchableMultipagePDF([MarshalAs(UnmanagedType.BStr)] string strPDFFile, short iDictionaryType, [MarshalAs(UnmanagedType.BStr)] string strDictionaryPath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(178)]
        public virtual extern short OCR2SearchablePDF([MarshalAs(UnmanagedType.BStr)] string strPDFFile, short iDictionaryType, [MarshalAs(UnmanagedType.BStr)] string strDictionaryPath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(179)]
        public virtual extern void ConvertTo16bppRGB565();
        /// <summary>
        /// Every ConvertTo member is parameterless and returns void, so nothing in the call reports
        /// whether the conversion happened.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(180)]
        public virtual extern void ConvertTo1bpp();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(181)]
        public virtual extern void ConvertTo24bpp();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(182)]
        public virtual extern void ConvertTo32bpp();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(183)]
        public virtual extern void ConvertTo32bppARGB();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(184)]
        public virtual extern void ConvertTo4bpp();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(185)]
        public virtual extern void ConvertTo8bpp();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(186)]
        public virtual extern void ConvertTo8bppGrayScale();
        /// <summary>
        /// Both passwords travel as BSTRs; a null string is passed as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(187)]
        public virtual extern void PDFSetPassword([MarshalAs(UnmanagedType.BStr)] string strOwnerPassword, [MarshalAs(UnmanagedType.BStr)] string strUserPassword);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(188)]
        public virtual extern void PDFSetEncryption40bit(bool bEnablePrinting, bool bEnableEditing, bool bEnableExtraction, bool bEnableModifyAnnotations);
        /// <summary>
        /// All eight arguments are bools given by position, so a misordered argument list compiles
        /// without error. Each one is sent as VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(189)]
        public virtual extern void PDFSetEncryption128bit(bool bEnablePrinting, bool bEnableHiQualityPrinting, bool bEnableEditing, bool bEnableExtraction, bool bEnableModifyAnnotations, bool bEnableFillForms, bool bEnableExtractionText, bool bEnableAssemblyDocument);
        /// <summary>
        /// The bit depth is a short chosen by the caller, and the short result must be interpreted
        /// by the caller, as with Save.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(190)]
        public virtual extern short ExportTIF([MarshalAs(UnmanagedType.BStr)] string strInputFile, [MarshalAs(UnmanagedType.BStr)] string strOutputFile, [MarshalAs(UnmanagedType.BStr)] string strFileType, short iPageNo, short iBpp);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(191)]
        public virtual extern void Median(short iSize);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(192)]
        public virtual extern void Blur();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(193)]
        public virtual extern void DrawPageOnly(short iPage);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(194)]
        public virtual extern void ClearDrawPageOnly();
        /// <summary>
        /// The barcode reader getters take a short index alongside the short count returned by
        /// BarCodeReadFullPage or BarCodeReadByZone. GetType, GetValue and GetScore then describe
        /// the same barcode when given the same index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(195)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BarCodeGetType(short iIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(196)]
        public virtual extern short BarCodeReadFullPage();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(197)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BarCodeGetValue(short iIndex);
        /// <summary>
        /// The zone uses int coordinates, so a rectangle from GetSelectionRect can be passed here
        /// without narrowing.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(198)]
        public virtual extern short BarCodeReadByZone(int iLeft, int iTop, int iWidth, int iHeight);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(199)]
        public virtual extern short BarCodeGetScore(short iIndex);
        /// <summary>
        /// ROTATE_TYPE is an enum that is marshaled as its underlying integer value.
        /// RotateMultiPageOnly adds a short page argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(200)]
        public virtual extern void RotateMultiPage(ROTATE_TYPE iRotateType);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(201)]
        public virtual extern void RotateMultiPageOnly(short iPage, ROTATE_TYPE iRotateType);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(202)]
        public virtual extern void ClearRotateMultiPageOnly();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(203)]
        public virtual extern void PDFInitAnnotation();
        /// <summary>
        /// The int returned here has the same type as the iFontID parameter of PDFDrawText,
        /// PDFDrawTextAlign and PDFEmbedFont, which take such a value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(204)]
        public virtual extern int PDFAddFont([MarshalAs(UnmanagedType.BStr)] string strFontName, bool bBold, bool bItalic);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(205)]
        public virtual extern bool PDFDrawText(int iPageNo, int iX, int iY, [MarshalAs(UnmanagedType.BStr)] string strText, int iFontID, short iFontSize, short iRotation);
        /// <summary>
        /// Unlike the OLE_COLOR members, this takes three separate shorts. For example, red is
        /// passed as (255, 0, 0) rather than as 0x000000FF.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(206)]
        public virtual extern bool PDFSetTextColor(short iRed, short iGreen, short iBlue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(207)]
        public virtual extern bool PDFEmbedFont(int iFontID);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(208)]
        public virtual extern bool PDFDrawTextAlign(int iPageNo, int iX, int iY, [MarshalAs(UnmanagedType.BStr)] string strText, int iFontID, short iFontSize, short iAlign);
        /// <summary>
        /// The arguments are nine positional values: page, four int geometry values, a short border
        /// width, and short red, green and blue. PDFDrawFillRectangle and PDFDrawLine use the same
        /// layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(209)]
        public virtual extern bool PDFDrawRectangle(int iPageNo, int iLeft, int iTop, int iWidth, int iHeight, short iBorderWidth, short iRedColor, short iGreenColor, short iBlueColor);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(210)]
        public virtual extern bool PDFDrawFillRectangle(int iPageNo, int iLeft, int iTop, int iWidth, int iHeight, short iBorderWidth, short iRedColor, short iGreenColor, short iBlueColor);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(211)]
        public virtual extern bool PDFDrawLine(int iPageNo, int iDestX1, int iDestY1, int iDestX2, int iDestY2, short iBorderWidth, short iRedColor, short iGreenColor, short iBlueColor);
        /// <summary>
        /// The int result has the same type as the iImageID parameter of PDFDrawImage, which takes
        /// such a value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(212)]
        public virtual extern int PDFAddImageFromFile([MarshalAs(UnmanagedType.BStr)] string strImageFile);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(213)]
        public virtual extern bool PDFDrawImage(int iPageNo, int iImageID, int iLeft, int iTop, int iWidth, int iHeight);
        /// <summary>
        /// Each axis gets its own short percentage, so the image can be scaled unevenly, for
        /// example Zoom(200, 100).
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(214)]
        public virtual extern void Zoom(short iXPercent, short iYPercent);
        /// <summary>
        /// The buffer goes as a VARIANT, just as with LoadFromByteArray, together with a short page
        /// number.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(215)]
        public virtual extern bool PDFLoadFromByteArray([MarshalAs(UnmanagedType.Struct)] object pBuffer, short iPageNo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(216)]
        public virtual extern bool TIFExportPages([MarshalAs(UnmanagedType.BStr)] string strSourceTIF, short iStartPage, short iEndPage, [MarshalAs(UnmanagedType.BStr)] string strOutputDir);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(217)]
        public virtual extern short TIFGetCompressionInfo([MarshalAs(UnmanagedType.BStr)] string strSourceTIF);
        /// <summary>
        /// The file list travels as one BSTR together with strDelimit, so any splitting of that
        /// list happens on the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(218)]
        public virtual extern short TIFMergeMultiFiles([MarshalAs(UnmanagedType.BStr)] string strTIFFFileList, [MarshalAs(UnmanagedType.BStr)] string strOutputTIFFile, [MarshalAs(UnmanagedType.BStr)] string strDelimit);
        /// <summary>
        /// The angle is a double, and the background color is given as three shorts rather than as
        /// an OLE_COLOR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(219)]
        public virtual extern void RotateAt(double iAngle, short iBgRedColor, short iBgGreenColor, short iBgBlueColor);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(220)]
        public virtual extern void OCRScanTextAsync(bool bAsync);
        /// <summary>
        /// The start and sweep angles are doubles, the color is an OLE_COLOR, and the alpha is a
        /// short. The drawing members that follow share this color, alpha and anti-alias ordering.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(221)]
        public virtual extern void DrawFillPie(int iLeft, int iTop, int iWidth, int iHeight, double iStartAngle, double iSweepAngle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(222)]
        public virtual extern void DrawArc(int iLeft, int iTop, int iWidth, int iHeight, short iPenWidth, short iDashStyle, double iStartAngle, double iSweepAngle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);
        /// <summary>
        /// The four control points are passed as eight ints in x, y order, followed by the shared
        /// pen, color, alpha and anti-alias arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(223)]
        public virtual extern void DrawBezier(int iLeft1, int iTop1, int iLeft2, int iTop2, int iLeft3, int iTop3, int iLeft4, int iTop4, short iPenWidth, short iDashStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(224)]
        public virtual extern void DrawEllipse(int iX, int iY, int iWidth, int iHeight, short iPenWidth, short iDashStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(225)]
        public virtual extern void DrawLine(int iLeft1, int iTop1, int iLeft2, int iTop2, short iPenWidth, short iDashStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(226)]
        public virtual extern void DrawPie(int iLeft, int iTop, int iWidth, int iHeight, short iPenWidth, short iDashStyle, double iStartAngle, double iSweepAngle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(227)]
        public virtual extern void DrawRectangle(int iLeft, int iTop, int iWidth, int iHeight, short iPenWidth, short iDashStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(228)]
        public virtual extern void DrawTexturedLine(int iLeft1, int iTop1, int iLeft2, int iTop2, short iPenWidth, short iDashStyle, [MarshalAs(UnmanagedType.BStr)] string strTextureFilePath, short iAlpha, bool bAntiAlias);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(229)]
        public virtual extern void DrawFillEllipse(int iX, int iY, int iWidth, int iHeight, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(230)]
        public virtual extern void DrawFillRectangle(int iLeft, int iTop, int iWidth, int iHeight, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);
        /// <summary>
        /// Unlike the shape drawing members, this text call takes short positions. Its alignment is
        /// set separately through DrawTextAlignment.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(231)]
        public virtual extern void DrawText(short iXPos, short iYPos, [MarshalAs(UnmanagedType.BStr)] string strText, bool bAntiAlias);
        /// <summary>
        /// Each ClearDraw member is parameterless and returns void, and there is one for each shape
        /// drawing member above.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(232)]
        public virtual extern void ClearDrawArc();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(233)]
        public virtual extern void ClearDrawBezier();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(234)]
        public virtual extern void ClearDrawEllipse();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(235)]
        public virtual extern void ClearDrawFillEllipse();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(236)]
        public virtual extern void ClearDrawFillPie();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(237)]
        public virtual extern void ClearDrawFillRectangle();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(238)]
        public virtual extern void ClearDrawLine();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(239)]
        public virtual extern void ClearDrawPie();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(240)]
        public virtual extern void ClearDrawRectangle();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(241)]
        public virtual extern void ClearDrawTexturedLine();
        /// <summary>
        /// The position and size are shorts here, while the shape members use ints, so coordinates
        /// above 32767 cannot be passed to this call or to DrawImage.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(242)]
        public virtual extern void DrawImageEx(short iXPos, short iYPos, short iWidth, short iHeight, [MarshalAs(UnmanagedType.BStr)] string strImageFile, [ComAliasName("stdole.OLE_COLOR")] uint clrTranColor, short iAlphaValue, short iInterpolationMode);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(243)]
        public virtual extern void DrawImage(short iXPos, short iYPos, [MarshalAs(UnmanagedType.BStr)] string strImageFile, [ComAliasName("stdole.OLE_COLOR")] uint clrTranColor, short iAlphaValue);
        /// <summary>
        /// The BarCodeWriter setters all return void and only pass values in. BarCodeWriterSave,
        /// BarCodeWriterPreview and BarCodeWriterSaveHBITMAP take no barcode settings of their own,
        /// so they rely on the values set earlier on this instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(244)]
        public virtual extern void BarCodeWriterSetValue([MarshalAs(UnmanagedType.BStr)] string strValue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(245)]
        public virtual extern void BarCodeWriterSetStandard(short iIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(246)]
        public virtual extern void BarCodeWriterFitToRect(bool bFit);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(247)]
        public virtual extern void BarCodeWriterShowText(bool bShow);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(248)]
        public virtual extern void BarCodeWriterSetFontSize(short iFontSize);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(249)]
        public virtual extern void BarCodeWriterLeftTopPos(int iLeft, int iTop);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(250)]
        public virtual extern void BarCodeWriterShowCheckDigit(bool bShow);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(251)]
        public virtual extern void BarCodeWriterSetHeight(int iHeight);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(252)]
        public virtual extern void BarCodeWriterSetOutputArea(int iWidth, int iHeight);
        /// <summary>
        /// This returns an int handle of the same type that DrawImageHBITMAP and DeleteBitmapHandle
        /// accept.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(253)]
        public virtual extern int BarCodeWriterSaveHBITMAP();
        /// <summary>
        /// This parameterless BSTR getter reports an error message held by the instance, converted
        /// to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(254)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BarCodeWriterGetErrorMessage();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(255)]
        public virtual extern short BarCodeWriterSave([MarshalAs(UnmanagedType.BStr)] string strFileName, [MarshalAs(UnmanagedType.BStr)] string strFileType);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(256)]
        public virtual extern short BarCodeWriterPreview();
        /// <summary>
        /// The bitmap arrives as an int handle, the same type returned by Copy2HBITMAP,
        /// Crop2HBITMAP and BarCodeWriterSaveHBITMAP.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(257)]
        public virtual extern void DrawImageHBITMAP(short iXPos, short iYPos, int hBitmapHandle, [ComAliasName("stdole.OLE_COLOR")] uint clrTranColor, short iAlphaValue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(258)]
        public virtual extern void DeleteBitmapHandle(int iBitmapHandle);
        /// <summary>
        /// The threshold is passed as a double; BlankPageGetConfidence is the parameterless double
        /// read that accompanies it.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(259)]
        public virtual extern bool BlankPageIsBlank(double iConfidence);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(260)]
        public virtual extern double BlankPageGetConfidence();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(261)]
        public virtual extern void DrawTextAlignment(short iAlignment);
        /// <summary>
        /// The DICOM members return the frame count as a short but the tag count as an int, so
        /// their index parameters use different widths.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(262)]
        public virtual extern short DICOMGetTotalPage();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(263)]
        public virtual extern bool DICOMLoadImage([MarshalAs(UnmanagedType.BStr)] string strFileName);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(264)]
        public virtual extern bool DICOMDisplayFrame(short iFrameIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(265)]
        public virtual extern int DICOMGetTagsCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(266)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string DICOMGetTagsName(int iIndex);
        /// <summary>
        /// Sub-items are addressed by two ints: first the tag index, then the sub-item index, which
        /// this count bounds.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(267)]
        public virtual extern int DICOMGetTagsSubItemCount(int iIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(268)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string DICOMGetTagsSubItemValue(int iIndex, int iSubItemIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(269)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string DICOMGetTagsSubItemName(int iIndex, int iSubItemIndex);
        /// <summary>
        /// The elapse value is an int. The StartFrom variant also takes a short frame index to
        /// begin from.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(270)]
        public virtual extern bool DICOMDisplayAllFrame(int iElapse);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(271)]
        public virtual extern bool DICOMDisplayAllFrameStartFrom(short iStartFrameIndex, int iElapse);
        /// <summary>
        /// The search options are positional bools, and the highlight color uses the OLE_COLOR
        /// layout with a short alpha. PDFFindTextDrawRect adds a pen width and a dash style.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(272)]
        public virtual extern bool PDFFindTextFillRect([MarshalAs(UnmanagedType.BStr)] string strText, bool bFindBackward, bool bCaseSensitive, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(273)]
        public virtual extern bool PDFFindTextDrawRect([MarshalAs(UnmanagedType.BStr)] string strText, bool bFindBackward, bool bCaseSensitive, short iPenWidth, short iDashStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha);
        /// <summary>
        /// The PSD layer members take a short index, and this count bounds it. All of the layer
        /// getters return shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(274)]
        public virtual extern short PSDGetLayerCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(275)]
        public virtual extern bool PSDShowLayerImage(short iIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(276)]
        public virtual extern short PSDGetLayerHeight(short iIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(277)]
        public virtual extern short PSDGetLayerLeft(short iIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(278)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string PSDGetLayerName(short iIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(279)]
        public virtual extern short PSDGetLayerOpacity(short iIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(280)]
        public virtual extern short PSDGetLayerWidth(short iIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(281)]
        public virtual extern short PSDGetLayerTop(short iIndex);
        /// <summary>
        /// Both paths are BSTRs, and the result is reported as a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(282)]
        public virtual extern bool TIFF2Docx([MarshalAs(UnmanagedType.BStr)] string strSourceFile, [MarshalAs(UnmanagedType.BStr)] string strOutputDocxFile);
        /// <summary>
        /// This takes fifteen positional arguments, with background and foreground colors each
        /// given as three shorts rather than as an OLE_COLOR. The order is background R, G, B
        /// followed by foreground R, G, B.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(283)]
        public virtual extern bool DocxAddChar(short iPageNo, [MarshalAs(UnmanagedType.BStr)] string strChar, int iCol, int iRow, [MarshalAs(UnmanagedType.BStr)] string strFontName, short iFontSize, short iBgColorR, short iBgColorG, short iBgColorB, short iFgColorR, short iFgColorG, short iFgColorB, bool bBold, bool bItalic, bool bUnderline);
        /// <summary>
        /// This takes only an output path; DocxAddImage and DocxAddChar take no file argument, so
        /// they act on whatever state this call leaves in the instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(284)]
        public virtual extern bool DocxCreateFile([MarshalAs(UnmanagedType.BStr)] string strDocxFile);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(285)]
        public virtual extern bool DocxAddImage([MarshalAs(UnmanagedType.BStr)] string strImageFile);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(286)]
        public virtual extern bool DocxTIFF2Docx([MarshalAs(UnmanagedType.BStr)] string strSourceImage, [MarshalAs(UnmanagedType.BStr)] string strOutputDocx);
        /// <summary>
        /// This is the last member and carries the highest DispId, 287. Like DocxTIFF2Docx, it
        /// converts between two explicit BSTR paths.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(287)]
        public virtual extern bool DocxPDF2Docx([MarshalAs(UnmanagedType.BStr)] string strSourceImage, [MarshalAs(UnmanagedType.BStr)] string strOutputDocx);
    }
}

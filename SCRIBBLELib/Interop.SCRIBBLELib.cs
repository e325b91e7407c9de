/*
 * Lets C# code create and drive a COM image control whose members are reached only through
 * IDispatch. Each member of _DImageViewer carries a DispId, and a call on it becomes an
 * IDispatch::Invoke with that ID and the arguments packed as variants. ImageViewer derives from
 * that interface and names the class to create, so callers write new ImageViewer() and call
 * members on that one object. Strings cross as BSTRs, bool as VARIANT_BOOL, short and int as 16-
 * and 32-bit integers, and colours as OLE_COLOR values typed uint. Many members return an int or
 * short of the same type that other members take as an index or identifier, so those calls pair up
 * on the same instance.
 */
namespace SCRIBBLELib
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// ComImport and the Guid tie this interface to an interface the COM control already defines.
    /// InterfaceIsIDispatch makes the runtime send every call through IDispatch::Invoke by DispId,
    /// not through a vtable slot. Because of that, the order of the declarations below has no
    /// effect, but each DispId must match the control's own type information; a wrong ID reaches a
    /// different member or none. FHidden keeps the interface out of type-library browsers, and
    /// FDispatchable marks it as callable through IDispatch.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    [Guid("C9460281-3EED-11D0-A647-00A0C91EF7B9")]
    [ComImport()]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DImageViewer
    {
        
        /// <summary>
        /// The DispIds in this interface climb by one, from 77 here to 287 on the last member. A
        /// parameterless void member like this one sends an Invoke with no arguments and gets
        /// nothing back, so its effect depends only on state the object keeps between calls.
        /// </summary>
        [DispId(77)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Rotate90();

        /// <summary>
        /// Both strings go across as BSTRs that the marshaler allocates for the call and frees
        /// afterwards; a null string arrives as a null BSTR. The short result is the Invoke return
        /// value converted from its variant, and the control defines what its values mean.
        /// </summary>
        [DispId(78)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short Save([MarshalAs(UnmanagedType.BStr)] string strFileName, [MarshalAs(UnmanagedType.BStr)] string strFileType);

        /// <summary>
        /// The two scroll getters return shorts, and SetScrollBarPos takes a pair of shorts. A
        /// position read here can therefore be passed straight back: reading 120 and 40 and then
        /// calling SetScrollBarPos(120, 40) needs no cast.
        /// </summary>
        [DispId(79)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short GetHorzScrollBarPos();

        [DispId(80)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short GetVertScrollBarPos();

        [DispId(81)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SetScrollBarPos(short x, short y);

        /// <summary>
        /// The bool goes across as a VARIANT_BOOL, so true is sent as -1 and false as 0, the COM
        /// convention, not 1.
        /// </summary>
        [DispId(82)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short PrintImage(bool bShow);

        /// <summary>
        /// ComAliasName only records that this uint is an OLE_COLOR; nothing converts the value. An
        /// RGB value is laid out as 0x00BBGGRR with red in the low byte, so pure red is 0x000000FF
        /// and pure blue is 0x00FF0000. A high byte of 0x80 marks a system colour index instead. A
        /// System.Drawing.Color has to be packed this way, for example with ColorTranslator.ToOle.
        /// Color.ToArgb does not fit, because it puts red in the third byte.
        /// </summary>
        [DispId(83)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SetBackgroundColor([ComAliasName("stdole.OLE_COLOR")] uint bgColor);

        [DispId(84)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Redraw();

        /// <summary>
        /// The page number here is a short, as for most page-taking members. SaveAnn2TextFile,
        /// AddAnnFromTextFile and the PDF drawing members take an int page instead. A caller
        /// holding an int must cast for this member, and in an unchecked context (short)40000 wraps
        /// to -25536.
        /// </summary>
        [DispId(85)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short LoadMultiPage([MarshalAs(UnmanagedType.BStr)] string strFileName, short iPage);

        /// <summary>
        /// The result is a short, so this return type cannot represent a total above 32767.
        /// </summary>
        [DispId(86)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short GetTotalPage();

        /// <summary>
        /// Width and height are shorts, so neither can be larger than 32767 without wrapping when
        /// cast from an int.
        /// </summary>
        [DispId(87)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short SaveBySize([MarshalAs(UnmanagedType.BStr)] string strFileName, [MarshalAs(UnmanagedType.BStr)] string strFileType, short iUserWidth, short iUserHeight);

        [DispId(88)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Rotate180();

        /// <summary>
        /// The returned interface pointer is wrapped in a runtime callable wrapper typed as
        /// stdole.StdPicture. The COM object behind it stays alive until that wrapper is collected
        /// or released with Marshal.ReleaseComObject. A picture received here has the type that
        /// ImportFromPictureBox takes, so it can be passed back in.
        /// </summary>
        [DispId(89)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        global::stdole.StdPicture Copy2PictureBox();

        /// <summary>
        /// The bitmap handle comes back as a 32-bit int, the same type that DrawImageHBITMAP and
        /// DeleteBitmapHandle take, so the value can go to either directly. Using it with an API
        /// that takes IntPtr needs new IntPtr(value).
        /// </summary>
        [DispId(90)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int Copy2HBITMAP();

        /// <summary>
        /// The bool is read from a VARIANT_BOOL. Zero becomes false and any nonzero value becomes
        /// true.
        /// </summary>
        [DispId(91)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool Copy2Clipboard();

        [DispId(92)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short PrintImage2Printer([MarshalAs(UnmanagedType.BStr)] string strPrintName);

        [DispId(93)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool AddTIF([MarshalAs(UnmanagedType.BStr)] string strFileName);

        [DispId(94)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool SaveTIF([MarshalAs(UnmanagedType.BStr)] string strFileName);

        /// <summary>
        /// The count returned here and the index taken by GetTIFFileName and RemoveTIF are all
        /// shorts, so a loop counter of type short walks them without casts. No index above 32767
        /// can be passed.
        /// </summary>
        [DispId(95)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short GetTIFCount();

        [DispId(96)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTIFFileName(short iIndex);

        /// <summary>
        /// Like the other bool results, this reports only true or false; any further detail has to
        /// come from other members.
        /// </summary>
        [DispId(97)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool RemoveTIF(short iIndex);

        [DispId(98)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void RemoveAllTIF();

        [DispId(99)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short Image2PDF([MarshalAs(UnmanagedType.BStr)] string strSourceFile, [MarshalAs(UnmanagedType.BStr)] string strPDFFile);

        [DispId(100)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Rotate270();

        [DispId(101)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Rotate(short iValue);

        [DispId(102)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PasteFromClipboard();

        /// <summary>
        /// Both colours use the 0x00BBGGRR layout described at SetBackgroundColor. Both parameters
        /// are plain uint, so passing the foreground and background colours in swapped order still
        /// compiles.
        /// </summary>
        [DispId(103)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SetHashBrushValue(short iBrushStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrForeColor, [ComAliasName("stdole.OLE_COLOR")] uint clrBackColor);

        [DispId(104)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SetOutlineTextBackColor([ComAliasName("stdole.OLE_COLOR")] uint clrBack);

        [DispId(105)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SetOutlineTextBorderColor([ComAliasName("stdole.OLE_COLOR")] uint clrBorder);

        [DispId(106)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SetTextureBrushImage([MarshalAs(UnmanagedType.BStr)] string strImage);

        /// <summary>
        /// The argument goes across as an IUnknown pointer. A COM object passes its own pointer,
        /// and a managed object is exposed through a COM-callable wrapper. The control receives
        /// only IUnknown and has to query it for whatever interface it needs. A null reference
        /// arrives as a null pointer. The parameter is typed object, so the compiler checks nothing
        /// about what is passed.
        /// </summary>
        [DispId(107)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool ReadBinary([MarshalAs(UnmanagedType.IUnknown)] object pField);

        [DispId(108)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool WriteBinary([MarshalAs(UnmanagedType.IUnknown)] object pField);

        /// <summary>
        /// The picture is passed as an interface pointer. An object obtained from Copy2PictureBox
        /// already has this type and can be handed back unchanged.
        /// </summary>
        [DispId(109)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ImportFromPictureBox([MarshalAs(UnmanagedType.Interface)] global::stdole.StdPicture pic);

        /// <summary>
        /// The border width is a short; the colour follows the OLE_COLOR layout described at
        /// SetBackgroundColor.
        /// </summary>
        [DispId(110)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AddBorder(short iBorderWidth, [ComAliasName("stdole.OLE_COLOR")] uint clrBorder);

        [DispId(111)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AddGradientBorder(short iBorderWidth, [ComAliasName("stdole.OLE_COLOR")] uint clrColor1, [ComAliasName("stdole.OLE_COLOR")] uint clrColor2, short iGradientMode);

        /// <summary>
        /// The count and both per-tag getters use short, so one short counter drives all three.
        /// Each getter's string comes back as a BSTR, which the marshaler copies into a managed
        /// string and then frees.
        /// </summary>
        [DispId(112)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short GetExifTagsCount();

        [DispId(113)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifTagsName(short index);

        [DispId(114)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifTagsValue(short index);

        [DispId(115)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void InvertColor();

        [DispId(116)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool SetExifStringValue([MarshalAs(UnmanagedType.BStr)] string strTagName, [MarshalAs(UnmanagedType.BStr)] string strValue);

        /// <summary>
        /// Brightness, Hue and Ligthness each take three shorts, named for red, green and blue. A
        /// byte widens to short implicitly, so the channels of a System.Drawing.Color c can be
        /// passed as Brightness(c.R, c.G, c.B) with no cast.
        /// </summary>
        [DispId(117)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Brightness(short iRed, short iGreen, short iBlue);

        [DispId(118)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Contrast(short iValue);

        [DispId(119)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Saturation(short iValue);

        [DispId(120)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Hue(short iRed, short iGreen, short iBlue);

        /// <summary>
        /// This takes a double, so a fractional value such as 0.5 passes through unrounded, unlike
        /// the short arguments of the members around it.
        /// </summary>
        [DispId(121)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Gamma(double iValue);

        /// <summary>
        /// Dispatch uses only DispId 122, so the C# name of this member never reaches the control.
        /// Renaming it here would not change which control method runs.
        /// </summary>
        [DispId(122)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Ligthness(short iRed, short iGreen, short iBlue);

        [DispId(123)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DeSaturation();

        [DispId(124)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Sharpen();

        [DispId(125)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AntiNoise(short iValue);

        [DispId(126)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Diffuse(short iValue);

        [DispId(127)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Emboss(short iValue, short iDirection);

        [DispId(128)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Mosaic(short iType, short iValue);

        [DispId(129)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Monochrome(short iBrightness, [ComAliasName("stdole.OLE_COLOR")] uint clrColor1, [ComAliasName("stdole.OLE_COLOR")] uint clrColor2);

        [DispId(130)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void FocalBW(short iRadius1, short iRadius2, short iX, short iY);

        [DispId(131)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SharpenEdge(short iValue);

        [DispId(132)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Twirl(short iDegress);

        [DispId(133)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Noise(short iValue, short iType);

        [DispId(134)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void VScroll(short iSBCode);

        [DispId(135)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void HScroll(short iSBCode);

        /// <summary>
        /// Four of the five arguments set the output file and its size; the fifth is an OLE_COLOR
        /// laid out as 0x00BBGGRR.
        /// </summary>
        [DispId(136)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short CreateThumbnail([MarshalAs(UnmanagedType.BStr)] string strFileName, [MarshalAs(UnmanagedType.BStr)] string strFileType, short iThumbnailWidth, short iThumbnailHeight, [ComAliasName("stdole.OLE_COLOR")] uint clrBackColor);

        /// <summary>
        /// As with ReadBinary, the object is marshaled as an IUnknown pointer and is not
        /// type-checked by the compiler. The control sees only what that object exposes to COM.
        /// </summary>
        [DispId(137)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool LoadFromStream([MarshalAs(UnmanagedType.IUnknown)] object pStream);

        /// <summary>
        /// The page number is a short, matching LoadMultiPage rather than the int pages of the PDF
        /// members.
        /// </summary>
        [DispId(138)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool LoadImageFromURL([MarshalAs(UnmanagedType.BStr)] string strURL, short iPageNo);

        [DispId(139)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ZoomIn();

        [DispId(140)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ZoomOut();

        /// <summary>
        /// Each ref int is sent as a by-reference variant and copied back once Invoke returns, so
        /// the four locals hold the control's values after the call. C# requires them to be
        /// assigned first, for example int l = 0, t = 0, w = 0, h = 0; followed by
        /// GetSelectionRect(ref l, ref t, ref w, ref h). DrawSelectionRect, OCRSetRect and
        /// BarCodeReadByZone take the same left, top, width, height order as ints, so these values
        /// can be passed to them unchanged.
        /// </summary>
        [DispId(141)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void GetSelectionRect(ref int iLeft, ref int iTop, ref int iWidth, ref int iHeight);

        [DispId(142)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool Crop();

        [DispId(143)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short Crop2ImageFile([MarshalAs(UnmanagedType.BStr)] string strFileName, [MarshalAs(UnmanagedType.BStr)] string strFileType);

        /// <summary>
        /// Like Copy2HBITMAP, this returns the handle as a 32-bit int of the type DrawImageHBITMAP
        /// and DeleteBitmapHandle take.
        /// </summary>
        [DispId(144)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int Crop2HBITMAP();

        [DispId(145)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool Crop2Clipboard();

        /// <summary>
        /// These TIF file members take paths as BSTRs and page numbers as shorts. Each is a single
        /// Invoke, so the bool result is the only outcome the caller sees.
        /// </summary>
        [DispId(146)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool TIFDeletePage([MarshalAs(UnmanagedType.BStr)] string strFileName, short iPageNo);

        [DispId(147)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool TIFMerge([MarshalAs(UnmanagedType.BStr)] string strTIFFile1, [MarshalAs(UnmanagedType.BStr)] string strTIFFile2, [MarshalAs(UnmanagedType.BStr)] string strOutputTIFFile);

        [DispId(148)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool TIFSplit([MarshalAs(UnmanagedType.BStr)] string strSourceTIFFile, short iStartFromPageNo, [MarshalAs(UnmanagedType.BStr)] string strOutputTIFFile1, [MarshalAs(UnmanagedType.BStr)] string strOutputTIFFile2);

        [DispId(149)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool TIFAddPage([MarshalAs(UnmanagedType.BStr)] string strSourceTIFFile, short iInsertAtPageNo, [MarshalAs(UnmanagedType.BStr)] string strAppendTIFFile);

        [DispId(150)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool TIFSwap([MarshalAs(UnmanagedType.BStr)] string strSourceTIFFile, short iPage1, short iPage2);

        [DispId(151)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ResetDefaultImage(bool bReDraw);

        [DispId(152)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool BackupCurrentImage();

        [DispId(153)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearSelectionRect();

        [DispId(154)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawSelectionRect(int iLeft, int iTop, int iWidth, int iHeight);

        /// <summary>
        /// UnmanagedType.Struct on an object parameter sends it as a VARIANT. A byte[] therefore
        /// arrives as a variant holding a one-dimensional SAFEARRAY of unsigned bytes, copied for
        /// the call. An array of another element type, such as int[], would arrive as a SAFEARRAY
        /// of that type instead.
        /// </summary>
        [DispId(155)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool LoadFromByteArray([MarshalAs(UnmanagedType.Struct)] object pBuffer);

        /// <summary>
        /// The page number here is an int, while most other page-taking members use short. Code
        /// that reuses one page variable across both kinds needs a cast in one direction.
        /// </summary>
        [DispId(156)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool SaveAnn2TextFile([MarshalAs(UnmanagedType.BStr)] string strTIFFfile, int iPageNo, [MarshalAs(UnmanagedType.BStr)] string strOutputTextFile);

        [DispId(157)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool AddAnnFromTextFile([MarshalAs(UnmanagedType.BStr)] string strTIFFfile, int iPageNo, [MarshalAs(UnmanagedType.BStr)] string strAnnTextFile);

        /// <summary>
        /// GetScaleX and GetScaleY return doubles, so fractional scale factors come back exactly as
        /// the variant holds them.
        /// </summary>
        [DispId(158)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        double GetScaleX();

        [DispId(159)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        double GetScaleY();

        /// <summary>
        /// All eight per-character getters, from Bottom to Top, take an int index, and
        /// OCRGetRecognizedCharCount returns an int, so a plain int counter drives them together.
        /// Each getter is its own Invoke. Reading every property of every character costs count × 8
        /// round trips: 500 characters take 4000 calls.
        /// </summary>
        [DispId(160)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int OCRGetRecognizedCharBottom(int iCharIndex);

        [DispId(161)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int OCRGetRecognizedCharCode(int iCharIndex);

        [DispId(162)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int OCRGetRecognizedCharConfidence(int iCharIndex);

        [DispId(163)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int OCRGetRecognizedCharCount();

        [DispId(164)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int OCRGetRecognizedCharLeft(int iCharIndex);

        [DispId(165)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int OCRGetRecognizedCharLine(int iCharIndex);

        [DispId(166)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int OCRGetRecognizedCharRight(int iCharIndex);

        [DispId(167)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int OCRGetRecognizedCharSpaces(int iCharIndex);

        [DispId(168)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int OCRGetRecognizedCharTop(int iCharIndex);

        [DispId(169)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string OCRGetRecognizedText();

        [DispId(170)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool OCRIsRecognizing();

        [DispId(171)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool OCRSaveRecognizedText([MarshalAs(UnmanagedType.BStr)] string strTextFile);

        /// <summary>
        /// The rectangle uses the left, top, width, height order that GetSelectionRect fills. A
        /// selection read there can be passed here unchanged.
        /// </summary>
        [DispId(172)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OCRSetRect(int iLeft, int iTop, int iWidth, int iHeight);

        /// <summary>
        /// The dictionary type is a short and the path a BSTR; the short result is returned as is
        /// for the caller to read.
        /// </summary>
        [DispId(173)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short OCRStartScan(short iDictionaryType, [MarshalAs(UnmanagedType.BStr)] string strDictionaryPath);

        [DispId(174)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OCRStopScan();

        /// <summary>
        /// The page range is a pair of ints followed by two bools. Both bools share a type, so
        /// swapping them still compiles; C# named arguments such as bKeepLayout: true keep the call
        /// readable.
        /// </summary>
        [DispId(175)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PDFExtractText([MarshalAs(UnmanagedType.BStr)] string strInputPDFFile, [MarshalAs(UnmanagedType.BStr)] string strOutputTextFile, int iStartPage, int iEndPage, bool bKeepLayout, bool bKeepStreamOrder);

        [DispId(176)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ConvertTo16bppRGB555();

        [DispId(177)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short OCR2SearchableMultipagePDF([MarshalAs(UnmanagedType.BStr)] string strPDFFile, short iDictionaryType, [MarshalAs(UnmanagedType.BStr)] string strDictionaryPath);

        [DispId(178)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short OCR2SearchablePDF([MarshalAs(UnmanagedType.BStr)] string strPDFFile, short iDictionaryType, [MarshalAs(UnmanagedType.BStr)] string strDictionaryPath);

        [DispId(179)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ConvertTo16bppRGB565();

        [DispId(180)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ConvertTo1bpp();

        [DispId(181)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ConvertTo24bpp();

        [DispId(182)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ConvertTo32bpp();

        [DispId(183)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ConvertTo32bppARGB();

        [DispId(184)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ConvertTo4bpp();

        [DispId(185)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ConvertTo8bpp();

        [DispId(186)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ConvertTo8bppGrayScale();

        [DispId(187)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PDFSetPassword([MarshalAs(UnmanagedType.BStr)] string strOwnerPassword, [MarshalAs(UnmanagedType.BStr)] string strUserPassword);

        /// <summary>
        /// With four bools in a row, and eight in PDFSetEncryption128bit, positional calls are easy
        /// to misorder. C# named arguments work on interface members and tie each value to its
        /// flag.
        /// </summary>
        [DispId(188)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PDFSetEncryption40bit(bool bEnablePrinting, bool bEnableEditing, bool bEnableExtraction, bool bEnableModifyAnnotations);

        [DispId(189)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PDFSetEncryption128bit(bool bEnablePrinting, bool bEnableHiQualityPrinting, bool bEnableEditing, bool bEnableExtraction, bool bEnableModifyAnnotations, bool bEnableFillForms, bool bEnableExtractionText, bool bEnableAssemblyDocument);

        /// <summary>
        /// The bit depth and page number are shorts, and the three strings are BSTRs.
        /// </summary>
        [DispId(190)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short ExportTIF([MarshalAs(UnmanagedType.BStr)] string strInputFile, [MarshalAs(UnmanagedType.BStr)] string strOutputFile, [MarshalAs(UnmanagedType.BStr)] string strFileType, short iPageNo, short iBpp);

        [DispId(191)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Median(short iSize);

        [DispId(192)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Blur();

        [DispId(193)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawPageOnly(short iPage);

        [DispId(194)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearDrawPageOnly();

        [DispId(195)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetType(short iIndex);

        /// <summary>
        /// The result is a short, the same type that BarCodeGetType, BarCodeGetValue and
        /// BarCodeGetScore take as their index.
        /// </summary>
        [DispId(196)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short BarCodeReadFullPage();

        [DispId(197)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetValue(short iIndex);

        /// <summary>
        /// The zone uses the left, top, width, height int order of GetSelectionRect.
        /// </summary>
        [DispId(198)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short BarCodeReadByZone(int iLeft, int iTop, int iWidth, int iHeight);

        [DispId(199)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short BarCodeGetScore(short iIndex);

        /// <summary>
        /// ROTATE_TYPE declares no named values, so a caller can only pass a cast integer such as
        /// (ROTATE_TYPE)n, and default(ROTATE_TYPE) is 0. The enum's underlying type is int, so the
        /// value travels as a 32-bit integer.
        /// </summary>
        [DispId(200)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void RotateMultiPage(ROTATE_TYPE iRotateType);

        [DispId(201)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void RotateMultiPageOnly(short iPage, ROTATE_TYPE iRotateType);

        [DispId(202)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearRotateMultiPageOnly();

        [DispId(203)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PDFInitAnnotation();

        /// <summary>
        /// The int returned here has the type of the iFontID parameter that PDFDrawText,
        /// PDFDrawTextAlign and PDFEmbedFont take, so the value can be passed to them directly.
        /// </summary>
        [DispId(204)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int PDFAddFont([MarshalAs(UnmanagedType.BStr)] string strFontName, bool bBold, bool bItalic);

        [DispId(205)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PDFDrawText(int iPageNo, int iX, int iY, [MarshalAs(UnmanagedType.BStr)] string strText, int iFontID, short iFontSize, short iRotation);

        /// <summary>
        /// Unlike the OLE_COLOR members, this takes separate shorts for red, green and blue, so a
        /// packed colour must be split first. For 0x00336699 the red is 0x99, the green 0x66 and
        /// the blue 0x33.
        /// </summary>
        [DispId(206)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PDFSetTextColor(short iRed, short iGreen, short iBlue);

        [DispId(207)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PDFEmbedFont(int iFontID);

        [DispId(208)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PDFDrawTextAlign(int iPageNo, int iX, int iY, [MarshalAs(UnmanagedType.BStr)] string strText, int iFontID, short iFontSize, short iAlign);

        /// <summary>
        /// The rectangle is given as ints and the colour as three separate shorts, as in
        /// PDFSetTextColor, not as an OLE_COLOR.
        /// </summary>
        [DispId(209)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PDFDrawRectangle(int iPageNo, int iLeft, int iTop, int iWidth, int iHeight, short iBorderWidth, short iRedColor, short iGreenColor, short iBlueColor);

        [DispId(210)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PDFDrawFillRectangle(int iPageNo, int iLeft, int iTop, int iWidth, int iHeight, short iBorderWidth, short iRedColor, short iGreenColor, short iBlueColor);

        [DispId(211)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PDFDrawLine(int iPageNo, int iDestX1, int iDestY1, int iDestX2, int iDestY2, short iBorderWidth, short iRedColor, short iGreenColor, short iBlueColor);

        /// <summary>
        /// The int returned here has the type of PDFDrawImage's iImageID parameter, so it can be
        /// passed there directly.
        /// </summary>
        [DispId(212)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int PDFAddImageFromFile([MarshalAs(UnmanagedType.BStr)] string strImageFile);

        [DispId(213)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PDFDrawImage(int iPageNo, int iImageID, int iLeft, int iTop, int iWidth, int iHeight);

        /// <summary>
        /// Both percentages are shorts, so neither can exceed 32767.
        /// </summary>
        [DispId(214)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Zoom(short iXPercent, short iYPercent);

        /// <summary>
        /// The buffer is sent as a VARIANT, as in LoadFromByteArray, together with a short page
        /// number.
        /// </summary>
        [DispId(215)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PDFLoadFromByteArray([MarshalAs(UnmanagedType.Struct)] object pBuffer, short iPageNo);

        [DispId(216)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool TIFExportPages([MarshalAs(UnmanagedType.BStr)] string strSourceTIF, short iStartPage, short iEndPage, [MarshalAs(UnmanagedType.BStr)] string strOutputDir);

        [DispId(217)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short TIFGetCompressionInfo([MarshalAs(UnmanagedType.BStr)] string strSourceTIF);

        [DispId(218)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short TIFMergeMultiFiles([MarshalAs(UnmanagedType.BStr)] string strTIFFFileList, [MarshalAs(UnmanagedType.BStr)] string strOutputTIFFile, [MarshalAs(UnmanagedType.BStr)] string strDelimit);

        /// <summary>
        /// The angle is a double, but the background colour comes as three shorts rather than an
        /// OLE_COLOR.
        /// </summary>
        [DispId(219)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void RotateAt(double iAngle, short iBgRedColor, short iBgGreenColor, short iBgBlueColor);

        [DispId(220)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OCRScanTextAsync(bool bAsync);

        /// <summary>
        /// The OLE_COLOR high byte is a type flag, not an alpha channel, so transparency comes
        /// separately in the short iAlpha. The angles are doubles, so fractional degrees pass
        /// through unrounded.
        /// </summary>
        [DispId(221)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawFillPie(int iLeft, int iTop, int iWidth, int iHeight, double iStartAngle, double iSweepAngle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);

        /// <summary>
        /// Eleven positional arguments of mixed int, short, double, uint and bool types make it
        /// easy to misorder two values of the same type. Named arguments tie each value to its
        /// parameter.
        /// </summary>
        [DispId(222)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawArc(int iLeft, int iTop, int iWidth, int iHeight, short iPenWidth, short iDashStyle, double iStartAngle, double iSweepAngle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);

        /// <summary>
        /// The four points are passed as eight ints in left, top pairs, from the first point to the
        /// fourth.
        /// </summary>
        [DispId(223)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawBezier(int iLeft1, int iTop1, int iLeft2, int iTop2, int iLeft3, int iTop3, int iLeft4, int iTop4, short iPenWidth, short iDashStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);

        [DispId(224)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawEllipse(int iX, int iY, int iWidth, int iHeight, short iPenWidth, short iDashStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);

        [DispId(225)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawLine(int iLeft1, int iTop1, int iLeft2, int iTop2, short iPenWidth, short iDashStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);

        [DispId(226)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawPie(int iLeft, int iTop, int iWidth, int iHeight, short iPenWidth, short iDashStyle, double iStartAngle, double iSweepAngle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);

        [DispId(227)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawRectangle(int iLeft, int iTop, int iWidth, int iHeight, short iPenWidth, short iDashStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);

        /// <summary>
        /// This takes a texture file path in place of an OLE_COLOR; the pen, dash, alpha and
        /// anti-alias arguments come in the same order as in DrawLine.
        /// </summary>
        [DispId(228)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawTexturedLine(int iLeft1, int iTop1, int iLeft2, int iTop2, short iPenWidth, short iDashStyle, [MarshalAs(UnmanagedType.BStr)] string strTextureFilePath, short iAlpha, bool bAntiAlias);

        [DispId(229)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawFillEllipse(int iX, int iY, int iWidth, int iHeight, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);

        [DispId(230)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawFillRectangle(int iLeft, int iTop, int iWidth, int iHeight, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha, bool bAntiAlias);

        /// <summary>
        /// The position here is a pair of shorts, while the shape-drawing members take ints, so
        /// this member cannot take a coordinate above 32767.
        /// </summary>
        [DispId(231)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawText(short iXPos, short iYPos, [MarshalAs(UnmanagedType.BStr)] string strText, bool bAntiAlias);

        /// <summary>
        /// Ten Clear members follow, one named for each of the ten shape-drawing members from
        /// DrawFillPie to DrawFillRectangle. DrawText and the image-drawing members have no Clear
        /// counterpart with a matching name.
        /// </summary>
        [DispId(232)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearDrawArc();

        [DispId(233)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearDrawBezier();

        [DispId(234)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearDrawEllipse();

        [DispId(235)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearDrawFillEllipse();

        [DispId(236)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearDrawFillPie();

        [DispId(237)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearDrawFillRectangle();

        [DispId(238)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearDrawLine();

        [DispId(239)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearDrawPie();

        [DispId(240)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearDrawRectangle();

        [DispId(241)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClearDrawTexturedLine();

        /// <summary>
        /// The position and size are shorts, and the transparent colour is an OLE_COLOR laid out as
        /// 0x00BBGGRR.
        /// </summary>
        [DispId(242)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawImageEx(short iXPos, short iYPos, short iWidth, short iHeight, [MarshalAs(UnmanagedType.BStr)] string strImageFile, [ComAliasName("stdole.OLE_COLOR")] uint clrTranColor, short iAlphaValue, short iInterpolationMode);

        [DispId(243)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawImage(short iXPos, short iYPos, [MarshalAs(UnmanagedType.BStr)] string strImageFile, [ComAliasName("stdole.OLE_COLOR")] uint clrTranColor, short iAlphaValue);

        /// <summary>
        /// The barcode-writer setters return nothing. A caller can see their effect only through
        /// later calls on the same instance, such as BarCodeWriterSave, BarCodeWriterPreview or
        /// BarCodeWriterGetErrorMessage.
        /// </summary>
        [DispId(244)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BarCodeWriterSetValue([MarshalAs(UnmanagedType.BStr)] string strValue);

        [DispId(245)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BarCodeWriterSetStandard(short iIndex);

        [DispId(246)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BarCodeWriterFitToRect(bool bFit);

        [DispId(247)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BarCodeWriterShowText(bool bShow);

        [DispId(248)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BarCodeWriterSetFontSize(short iFontSize);

        [DispId(249)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BarCodeWriterLeftTopPos(int iLeft, int iTop);

        [DispId(250)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BarCodeWriterShowCheckDigit(bool bShow);

        [DispId(251)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BarCodeWriterSetHeight(int iHeight);

        [DispId(252)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BarCodeWriterSetOutputArea(int iWidth, int iHeight);

        /// <summary>
        /// As with Copy2HBITMAP, the handle is a 32-bit int that DrawImageHBITMAP and
        /// DeleteBitmapHandle accept.
        /// </summary>
        [DispId(253)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int BarCodeWriterSaveHBITMAP();

        [DispId(254)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeWriterGetErrorMessage();

        [DispId(255)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short BarCodeWriterSave([MarshalAs(UnmanagedType.BStr)] string strFileName, [MarshalAs(UnmanagedType.BStr)] string strFileType);

        [DispId(256)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short BarCodeWriterPreview();

        /// <summary>
        /// The handle is a 32-bit int. Converting an IntPtr with ToInt32 throws OverflowException
        /// in a 64-bit process when the value does not fit in 32 bits.
        /// </summary>
        [DispId(257)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawImageHBITMAP(short iXPos, short iYPos, int hBitmapHandle, [ComAliasName("stdole.OLE_COLOR")] uint clrTranColor, short iAlphaValue);

        [DispId(258)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DeleteBitmapHandle(int iBitmapHandle);

        /// <summary>
        /// The threshold passed here and the value BlankPageGetConfidence returns are both doubles,
        /// so one can be compared with or passed as the other without conversion.
        /// </summary>
        [DispId(259)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool BlankPageIsBlank(double iConfidence);

        [DispId(260)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        double BlankPageGetConfidence();

        [DispId(261)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawTextAlignment(short iAlignment);

        /// <summary>
        /// The frame total is a short, matching the short index that DICOMDisplayFrame and
        /// DICOMDisplayAllFrameStartFrom take.
        /// </summary>
        [DispId(262)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short DICOMGetTotalPage();

        [DispId(263)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool DICOMLoadImage([MarshalAs(UnmanagedType.BStr)] string strFileName);

        [DispId(264)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool DICOMDisplayFrame(short iFrameIndex);

        /// <summary>
        /// The tag count and tag index are ints, and each tag has its own sub-item count. Reading
        /// everything takes a nested loop: the outer loop over DICOMGetTagsCount(), the inner loop
        /// over DICOMGetTagsSubItemCount(i), reading the name and value with (i, j).
        /// </summary>
        [DispId(265)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int DICOMGetTagsCount();

        [DispId(266)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DICOMGetTagsName(int iIndex);

        [DispId(267)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int DICOMGetTagsSubItemCount(int iIndex);

        [DispId(268)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DICOMGetTagsSubItemValue(int iIndex, int iSubItemIndex);

        [DispId(269)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DICOMGetTagsSubItemName(int iIndex, int iSubItemIndex);

        [DispId(270)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool DICOMDisplayAllFrame(int iElapse);

        [DispId(271)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool DICOMDisplayAllFrameStartFrom(short iStartFrameIndex, int iElapse);

        [DispId(272)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PDFFindTextFillRect([MarshalAs(UnmanagedType.BStr)] string strText, bool bFindBackward, bool bCaseSensitive, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha);

        [DispId(273)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PDFFindTextDrawRect([MarshalAs(UnmanagedType.BStr)] string strText, bool bFindBackward, bool bCaseSensitive, short iPenWidth, short iDashStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrColor, short iAlpha);

        /// <summary>
        /// The layer count is a short, and the seven per-layer members below all take a short
        /// index, so one short counter drives them.
        /// </summary>
        [DispId(274)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short PSDGetLayerCount();

        [DispId(275)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool PSDShowLayerImage(short iIndex);

        [DispId(276)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short PSDGetLayerHeight(short iIndex);

        [DispId(277)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short PSDGetLayerLeft(short iIndex);

        [DispId(278)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PSDGetLayerName(short iIndex);

        [DispId(279)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short PSDGetLayerOpacity(short iIndex);

        [DispId(280)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short PSDGetLayerWidth(short iIndex);

        [DispId(281)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short PSDGetLayerTop(short iIndex);

        [DispId(282)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool TIFF2Docx([MarshalAs(UnmanagedType.BStr)] string strSourceFile, [MarshalAs(UnmanagedType.BStr)] string strOutputDocxFile);

        /// <summary>
        /// Fifteen positional arguments, with colours split into six shorts and three bools at the
        /// end, make named arguments the clearest way to call this.
        /// </summary>
        [DispId(283)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool DocxAddChar(short iPageNo, [MarshalAs(UnmanagedType.BStr)] string strChar, int iCol, int iRow, [MarshalAs(UnmanagedType.BStr)] string strFontName, short iFontSize, short iBgColorR, short iBgColorG, short iBgColorB, short iFgColorR, short iFgColorG, short iFgColorB, bool bBold, bool bItalic, bool bUnderline);

        [DispId(284)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool DocxCreateFile([MarshalAs(UnmanagedType.BStr)] string strDocxFile);

        [DispId(285)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool DocxAddImage([MarshalAs(UnmanagedType.BStr)] string strImageFile);

        [DispId(286)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool DocxTIFF2Docx([MarshalAs(UnmanagedType.BStr)] string strSourceImage, [MarshalAs(UnmanagedType.BStr)] string strOutputDocx);

        [DispId(287)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool DocxPDF2Docx([MarshalAs(UnmanagedType.BStr)] string strSourceImage, [MarshalAs(UnmanagedType.BStr)] string strOutputDocx);
    }
    
    /// <summary>
    /// The coclass interface. It shares the Guid of _DImageViewer and adds no members; CoClass
    /// names the class that "new ImageViewer()" creates.
    /// </summary>
    [Guid("C9460281-3EED-11D0-A647-00A0C91EF7B9")]
    [CoClass(typeof(ImageViewerClass))]
    [ComImport()]
    public interface ImageViewer : _DImageViewer
    {
    }
    
    /// <summary>
    /// The managed side of the control's event source. No caller handles an event of the
    /// control, so it declares none.
    /// </summary>
    [ComVisible(false)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _DImageViewerEvents_Event
    {
    }
    
    /// <summary>
    /// The rotation that RotateMultiPage and RotateMultiPageOnly take. No caller names a value.
    /// </summary>
    public enum ROTATE_TYPE
    {
    }
}

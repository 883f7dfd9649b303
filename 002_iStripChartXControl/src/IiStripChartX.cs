using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace iStripChartXControl
{
    /// <summary>
    /// COM interop declaration of the strip-chart control's dispatch interface. The Guid must match
    /// the control's registered interface, and TypeLibType 4160 marks it as dual and dispatchable,
    /// so calls can go through the vtable or through IDispatch by DispId. Members must stay in the
    /// control's vtable order; inserting, removing or reordering them would make early-bound calls
    /// land on the wrong method even though the DispIds still match.
    /// </summary>
    [Guid("D1120C7C-28C7-11D3-85BF-00105AC8B715")]
    [TypeLibType(4160)]
    [ComImport]
    public interface IiStripChartX
    {
        /// <summary>
        /// Every member carries InternalCall with Runtime code type because the CLR supplies the
        /// body and marshals the call into COM; these methods have no managed implementation to
        /// edit. The DispId on each member is the control's fixed dispatch number, so it must not
        /// be renumbered.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2)]
        void RemoveChannel([In] int Index);
        /// <summary>
        /// BeginUpdate and EndUpdate also form a pair, and EndUpdate should likewise run from a
        /// finally block.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void BeginUpdate();
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void EndUpdate();
        /// <summary>
        /// Returns an int, which by its use elsewhere in this interface serves as the Index
        /// argument of SetChannelData, GetChannelData and the label text calls for the point at
        /// this time.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(7)]
        int AddIndexTime([In] double Time);
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ClearData();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(13)]
        void ScrollXAxis([In] double Value);
        [DispId(14)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ScrollYAxis([In] double Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(15)]
        void SetXAxisMinMax([In] double Min, [In] double Max);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(16)]
        void SetYAxisMinMax([In] double Min, [In] double Max);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(17)]
        void ZoomXAxis([In] double Value);
        [DispId(18)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ZoomYAxis([In] double Value);
        /// <summary>
        /// DispId -552 is the standard OLE DISPID_ABOUTBOX, which containers use to show the
        /// control's about dialog.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AboutBox();
        [DispId(80)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetChannelTitle([In] int Index);
        [DispId(83)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelTitle([In] int Index, [In][MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(84)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelData([In] int Channel, [In] int Index, [In] double Data);
        [DispId(88)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        double GetChannelData([In] int Channel, [In] int Index);
        /// <summary>
        /// Colors cross as uint under the stdole.OLE_COLOR alias, which is a COLORREF laid out as
        /// 0x00BBGGRR. Converting from System.Drawing.Color therefore needs ColorTranslator.ToOle
        /// or ToWin32 rather than ToArgb. For example, pure red is 0x000000FF here but 0xFFFF0000
        /// as ARGB.
        /// </summary>
        [DispId(79)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint GetChannelColor([In] int Index);
        [DispId(91)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelColor([In] int Index, [In][ComAliasName("stdole.OLE_COLOR")] uint Value);
        [DispId(94)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int GetChannelLineWidth([In] int Index);
        [DispId(100)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelLineWidth([In] int Index, [In] int Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(101)]
        double GetIndexTime([In] int Index);
        [DispId(85)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ShowPropertyEditor();
        [DispId(87)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void PrintChart();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(112)]
        bool GetChannelVisible([In] int Index);
        [DispId(113)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelVisible([In] int Index, [In] bool Value);
        [DispId(114)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void PrinterClearCommentLines();
        [DispId(115)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void PrinterAddCommentLine([In][MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(119)]
        double GetChannelMin([In] int Index);
        [DispId(121)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        double GetChannelMax([In] int Index);
        [DispId(122)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        double GetChannelMean([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(120)]
        void RemoveAllChannels();
        /// <summary>
        /// Data is marshaled as a VARIANT (UnmanagedType.Struct), so a managed double[] arrives as
        /// a SAFEARRAY of VT_R8 and a scalar arrives as a plain VARIANT. The element layout the
        /// control expects is not fixed by this declaration.
        /// </summary>
        [DispId(123)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelsData([In] int Index, [In][MarshalAs(UnmanagedType.Struct)] object Data);
        /// <summary>
        /// Data is declared [In] ref, so it is passed by reference but marked in-only. The
        /// marshaler is not required to copy a value written by the control back into the managed
        /// variable, so only the bool return should be relied on.
        /// </summary>
        [DispId(124)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool GetChannelDataIsNull([In] int Channel, [In] int Index, [In] ref double Data);
        [DispId(125)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SaveToMetaFile([In][MarshalAs(UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// The return is marshaled as an interface and typed as stdole.IPictureDisp, which is an
        /// OLE picture object. In WinForms it can be turned into an Image through
        /// AxHost.GetPictureFromIPictureDisp. The caller holds a COM reference to it until the
        /// runtime callable wrapper is released.
        /// </summary>
        [DispId(126)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [return: ComAliasName("stdole.IPictureDisp")]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        stdole.IPictureDisp GetSnapShotPicture();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(129)]
        int AddIndexTimeNow();
        [DispId(130)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CopyToClipBoard();
        [DispId(132)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ResetElapsedStartTime();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(133)]
        int AddIndexTimeElapsedNow();
        [DispId(134)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        uint GetNextChannelColor();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(135)]
        void AddLabelChannel([In] double YPosition);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(136)]
        void RemoveLabelChannel([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(137)]
        void RemoveAllLabelChannels();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(139)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetLabelChannelText([In] int Channel, [In] int Index);
        [DispId(140)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetLabelChannelText([In] int Channel, [In] int Index, [In][MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(141)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        double GetLabelChannelYPosition([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(142)]
        void SetLabelChannelYPosition([In] int Index, [In] double Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(143)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetLabelChannelFontName([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(144)]
        void SetLabelChannelFontName([In] int Index, [In][MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(145)]
        int GetLabelChannelFontSize([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(146)]
        void SetLabelChannelFontSize([In] int Index, [In] int Value);
        [DispId(147)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        uint GetLabelChannelFontColor([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(148)]
        void SetLabelChannelFontColor([In] int Index, [In][ComAliasName("stdole.OLE_COLOR")] uint Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(149)]
        bool GetLabelChannelFontBold([In] int Index);
        [DispId(150)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetLabelChannelFontBold([In] int Index, [In] bool Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(151)]
        bool GetLabelChannelFontItalic([In] int Index);
        [DispId(152)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetLabelChannelFontItalic([In] int Index, [In] bool Value);
        [DispId(153)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool GetLabelChannelFontUnderLine([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(154)]
        void SetLabelChannelFontUnderLine([In] int Index, [In] bool Value);
        [DispId(155)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool GetLabelChannelFontStrikeOut([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(156)]
        void SetLabelChannelFontStrikeOut([In] int Index, [In] bool Value);
        [DispId(159)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        double GetNow();
        [DispId(161)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelDataNull([In] int Channel, [In] int Index);
        [DispId(163)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitUpperShow([In] int Index, [In] bool Value);
        [DispId(164)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitUpperValue([In] int Index, [In] double Value);
        [DispId(165)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitUpperColor([In] int Index, [In][ComAliasName("stdole.OLE_COLOR")] uint Value);
        [DispId(167)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitLowerShow([In] int Index, [In] bool Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(168)]
        void SetChannelControlLimitLowerValue([In] int Index, [In] double Value);
        [DispId(169)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitLowerColor([In] int Index, [In][ComAliasName("stdole.OLE_COLOR")] uint Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(171)]
        void SetChannelWarningLimitUpperShow([In] int Index, [In] bool Value);
        [DispId(172)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitUpperValue([In] int Index, [In] double Value);
        [DispId(173)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitUpperColor([In] int Index, [In][ComAliasName("stdole.OLE_COLOR")] uint Value);
        [DispId(175)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitLowerShow([In] int Index, [In] bool Value);
        [DispId(176)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitLowerValue([In] int Index, [In] double Value);
        [DispId(177)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitLowerColor([In] int Index, [In][ComAliasName("stdole.OLE_COLOR")] uint Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(180)]
        bool GetChannelControlLimitUpperShow([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(181)]
        double GetChannelControlLimitUpperValue([In] int Index);
        [DispId(182)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        uint GetChannelControlLimitUpperColor([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(184)]
        bool GetChannelControlLimitLowerShow([In] int Index);
        [DispId(185)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        double GetChannelControlLimitLowerValue([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(186)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint GetChannelControlLimitLowerColor([In] int Index);
        [DispId(188)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool GetChannelWarningLimitUpperShow([In] int Index);
        [DispId(189)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        double GetChannelWarningLimitUpperValue([In] int Index);
        [DispId(190)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        uint GetChannelWarningLimitUpperColor([In] int Index);
        [DispId(192)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool GetChannelWarningLimitLowerShow([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(193)]
        double GetChannelWarningLimitLowerValue([In] int Index);
        [return: ComAliasName("stdole.OLE_COLOR")]
        [DispId(194)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        uint GetChannelWarningLimitLowerColor([In] int Index);
        /// <summary>
        /// Lock and Unlock are separate calls. When they are used as a pair, Unlock should sit in a
        /// finally block so that an exception between them cannot leave the control locked.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(200)]
        void Lock();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(201)]
        void Unlock();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(202)]
        bool GetChannelVisibleInLegend([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(203)]
        void SetChannelVisibleInLegend([In] int Index, [In] bool Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(204)]
        void RepaintAll();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(208)]
        void SetBufferSize([In] int Value);
        /// <summary>
        /// Data is marshaled as a VARIANT, the same way as SetChannelsData. Interval is a separate
        /// double passed in front of it.
        /// </summary>
        [DispId(209)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AddData([In] double Interval, [In][MarshalAs(UnmanagedType.Struct)] object Data);
        [DispId(212)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void RemoveAllVerticalLines();
        [DispId(213)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SaveToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string FileName);
        [DispId(214)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void LoadFromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(215)]
        void ClearAllXMLComments();
        [DispId(216)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AddXMLComment([In][MarshalAs(UnmanagedType.BStr)] string ElementName, [In][MarshalAs(UnmanagedType.BStr)] string ElementValue);
        /// <summary>
        /// This is a separate call from SetBufferSize, and the two take only an int size each.
        /// </summary>
        [DispId(217)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetRingBufferSize([In] int Value);
        [DispId(219)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Focus();
        [DispId(220)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetLimitLinesOnTop([In] bool Value);
        [DispId(221)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitLowerLineWidth([In] int Index, [In] int Value);
        [DispId(222)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitUpperLineWidth([In] int Index, [In] int Value);
        [DispId(223)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitLowerLineWidth([In] int Index, [In] int Value);
        [DispId(224)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitUpperLineWidth([In] int Index, [In] int Value);
        [DispId(225)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int GetChannelControlLimitLowerLineWidth([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(226)]
        int GetChannelControlLimitUpperLineWidth([In] int Index);
        [DispId(227)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int GetChannelWarningLimitLowerLineWidth([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(228)]
        int GetChannelWarningLimitUpperLineWidth([In] int Index);
        [DispId(229)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetGridLinesOnTop([In] bool Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(230)]
        void SaveToBitmap([In][MarshalAs(UnmanagedType.BStr)] string FileName);
        [DispId(234)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SaveImageToBitmap([In][MarshalAs(UnmanagedType.BStr)] string FileName);
        [DispId(235)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SaveImageToMetaFile([In][MarshalAs(UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// Compression and Progressive are passed straight to the control. Their valid range is not
        /// stated in this declaration.
        /// </summary>
        [DispId(236)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SaveImageToJPEG([In][MarshalAs(UnmanagedType.BStr)] string FileName, [In] int Compression, [In] bool Progressive);
        /// <summary>
        /// The return type is a 32-bit int. A pointer value only fits in that when the process is
        /// 32-bit, so in a 64-bit process the value could be truncated.
        /// </summary>
        [DispId(4200)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int GetObjectPointer();
        /// <summary>
        /// The return is marshaled back as a VARIANT and reaches managed code as object, which must
        /// be cast to whatever array type the control actually fills in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(4201)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetBytesJPEG([In] int Compression, [In] bool Progressive);
        /// <summary>
        /// DC is declared as an int, so a handle from Graphics.GetHdc (an IntPtr) has to be
        /// narrowed with ToInt32. That conversion throws OverflowException if the handle value does
        /// not fit in 32 bits. The handle should be passed back to ReleaseHdc after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(4300)]
        void iPaintToDC([In] int X, [In] int Y, [In] bool Transparent, [In] int DC);
    }
}

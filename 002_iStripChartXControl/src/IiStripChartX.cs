/*
 * Declares the managed side of a dual COM interface for a strip chart control, so .NET code can
 * reach the native object either through vtable calls or through IDispatch by DispId. No member
 * has a body: each one is a runtime stub that turns the call into a COM call, marshaling strings
 * as BSTR, object as VARIANT, bool as VARIANT_BOOL and fonts or pictures as stdole interface
 * pointers. Methods add channels, data and markers and export images, files and XML. Paired
 * get/set properties hold the layout, colour, axis, printer and scrolling settings. Early-bound
 * calls use vtable slots taken from declaration order, so members must not be reordered, inserted
 * or removed.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace iStripChartXControl
{
    /// <summary>
    /// ComImport says the interface is defined by a native type library under this Guid, so the
    /// GUID must match the native interface exactly or the cast to this interface fails.
    /// TypeLibType 4160 is TypeLibTypeFlags.FDual (64) plus FDispatchable (4096), which marks the
    /// interface as dual. The interface has no InterfaceType attribute, so the runtime treats it as
    /// dual and places each declared accessor and method after the seven IUnknown and IDispatch
    /// slots, in the order written here.
    /// </summary>
    [Guid("D1120C7C-28C7-11D3-85BF-00105AC8B715")]
    [TypeLibType(4160)]
    [ComImport]
    public interface IiStripChartX
    {
        /// <summary>
        /// Every member carries MethodImpl InternalCall with MethodCodeType.Runtime, so there is no
        /// managed body and the runtime forwards the call to the COM object. A failing HRESULT from
        /// the native side reaches managed code as an exception, not as a return value. Index is
        /// passed as a plain 32-bit int, and nothing on the managed side checks its range before
        /// the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2)]
        void RemoveChannel([In] int Index);
        /// <summary>
        /// BeginUpdate and EndUpdate take no arguments and have adjacent DispIds 3 and 4. Nothing
        /// in this declaration ties one to the other. A caller that wants the second call made even
        /// when code between them throws has to arrange that itself, for example with try/finally.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void BeginUpdate();
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void EndUpdate();
        /// <summary>
        /// Time goes over as an 8-byte double by value, and the int result comes back as the
        /// method's return value. GetIndexTime (DispId 101) uses the same double type, so a value
        /// passed here can be compared with what it returns without any conversion.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(7)]
        int AddIndexTime([In] double Time);
        /// <summary>
        /// Takes nothing and returns nothing. The only way a failure can show on the managed side
        /// is an exception raised from a failing HRESULT.
        /// </summary>
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ClearData();
        /// <summary>
        /// ScrollXAxis and ScrollYAxis (13, 14) and ZoomXAxis and ZoomYAxis (17, 18) each take a
        /// single double. The interface does not state its unit or sign, so callers must rely on
        /// the native control's rules for those.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(13)]
        void ScrollXAxis([In] double Value);
        [DispId(14)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ScrollYAxis([In] double Value);
        /// <summary>
        /// Arguments go by position in both vtable and IDispatch calls. Passing Max before Min
        /// therefore compiles and reaches the native side unchanged. The same holds for
        /// SetYAxisMinMax, which uses the same two-double shape at DispId 16.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(15)]
        void SetXAxisMinMax([In] double Min, [In] double Max);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(16)]
        void SetYAxisMinMax([In] double Min, [In] double Max);
        /// <summary>
        /// ZoomXAxis sits at DispId 17, between the two axis range setters (15, 16) and ZoomYAxis
        /// (18).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(17)]
        void ZoomXAxis([In] double Value);
        [DispId(18)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ZoomYAxis([In] double Value);
        /// <summary>
        /// DispId -552 is the standard OLE DISPID_ABOUTBOX. Containers can invoke it by that fixed
        /// number without reading the type library.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AboutBox();
        /// <summary>
        /// The BSTR the native side returns is converted to a managed string, and the marshaler
        /// frees the native BSTR. A null BSTR comes back as null rather than as an empty string.
        /// </summary>
        [DispId(80)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetChannelTitle([In] int Index);
        /// <summary>
        /// The managed string is copied into a new BSTR for the duration of the call and freed
        /// afterwards, so the native side gets no lasting pointer into managed memory. A null Value
        /// is passed as a null BSTR. The getter for this value is GetChannelTitle at DispId 80.
        /// </summary>
        [DispId(83)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelTitle([In] int Index, [In][MarshalAs(UnmanagedType.BStr)] string Value);
        /// <summary>
        /// Channel comes first and Index second. Both are by-value ints, so swapping them at a call
        /// site is not caught by the compiler. GetChannelData (88) reads back with the same
        /// argument order.
        /// </summary>
        [DispId(84)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelData([In] int Channel, [In] int Index, [In] double Data);
        [DispId(88)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        double GetChannelData([In] int Channel, [In] int Index);
        /// <summary>
        /// ComAliasName records the uint as stdole.OLE_COLOR, a COLORREF-style value whose low
        /// three bytes are red, green and blue. For example, pure red is 0x000000FF and pure blue
        /// is 0x00FF0000. When the high byte is 0x80, the low bytes pick a system colour instead.
        /// The alias does not change marshaling, which stays that of a 32-bit unsigned int.
        /// ColorTranslator.ToOle returns an int that a caller casts to uint.
        /// </summary>
        [DispId(79)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint GetChannelColor([In] int Index);
        /// <summary>
        /// The setter is DispId 91 and its getter GetChannelColor is 79. The numbers are not
        /// adjacent, so DispId order says nothing about which members pair up.
        /// </summary>
        [DispId(91)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelColor([In] int Index, [In][ComAliasName("stdole.OLE_COLOR")] uint Value);
        /// <summary>
        /// Line width is an int both ways. The getter is DispId 94 and the setter
        /// SetChannelLineWidth is 100.
        /// </summary>
        [DispId(94)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int GetChannelLineWidth([In] int Index);
        [DispId(100)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelLineWidth([In] int Index, [In] int Value);
        /// <summary>
        /// Reads back, as a double, the time stored at a given index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(101)]
        double GetIndexTime([In] int Index);
        /// <summary>
        /// ShowPropertyEditor (85) and PrintChart (87) take no parameters. Any dialog they open
        /// runs inside the native call, so the calling thread is blocked until they return.
        /// </summary>
        [DispId(85)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ShowPropertyEditor();
        [DispId(87)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void PrintChart();
        /// <summary>
        /// In COM interop a bool return or parameter is marshaled by default as VARIANT_BOOL, a
        /// 2-byte value in which true is -1. Any nonzero value from the native side reads as true.
        /// This applies to every bool member in the interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(112)]
        bool GetChannelVisible([In] int Index);
        /// <summary>
        /// Sets the same per-channel flag that GetChannelVisible (112) returns.
        /// </summary>
        [DispId(113)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelVisible([In] int Index, [In] bool Value);
        /// <summary>
        /// PrinterClearCommentLines (114) and PrinterAddCommentLine (115) work on one list of
        /// comment lines on the native side. PrinterAddCommentLine passes each line as a BSTR.
        /// </summary>
        [DispId(114)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void PrinterClearCommentLines();
        [DispId(115)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void PrinterAddCommentLine([In][MarshalAs(UnmanagedType.BStr)] string Value);
        /// <summary>
        /// GetChannelMin (119), GetChannelMax (121) and GetChannelMean (122) each return a double
        /// for one channel index. RemoveAllChannels takes DispId 120, between them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(119)]
        double GetChannelMin([In] int Index);
        [DispId(121)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        double GetChannelMax([In] int Index);
        [DispId(122)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        double GetChannelMean([In] int Index);
        /// <summary>
        /// Takes no index and removes every channel, unlike RemoveChannel (2), which takes one
        /// position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(120)]
        void RemoveAllChannels();
        /// <summary>
        /// MarshalAs Struct on an object parameter makes the marshaler build a VARIANT from the
        /// managed value. A double becomes VT_R8, a managed array becomes a SAFEARRAY inside the
        /// VARIANT, and null becomes VT_EMPTY. The declaration fixes only that a VARIANT is passed,
        /// not which element types or array shapes the native side accepts.
        /// </summary>
        [DispId(123)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelsData([In] int Index, [In][MarshalAs(UnmanagedType.Struct)] object Data);
        /// <summary>
        /// Data is passed as a pointer to an 8-byte double and is marked [In]. The bool result
        /// arrives as a VARIANT_BOOL. SetChannelDataNull (161) and GetChannelDataStatus (218) use
        /// the same Channel, Index argument order.
        /// </summary>
        [DispId(124)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool GetChannelDataIsNull([In] int Channel, [In] int Index, [In] ref double Data);
        /// <summary>
        /// FileName is handed over unchanged as a BSTR, and the managed side does no path checks.
        /// Any failure the native side reports as an HRESULT surfaces as an exception.
        /// </summary>
        [DispId(125)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SaveToMetaFile([In][MarshalAs(UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// The return is marked as a COM interface, so the caller gets a runtime callable wrapper
        /// around the native picture object. The wrapper holds a reference until it is collected or
        /// released with Marshal.ReleaseComObject.
        /// </summary>
        [DispId(126)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [return: ComAliasName("stdole.IPictureDisp")]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        stdole.IPictureDisp GetSnapShotPicture();
        /// <summary>
        /// Unlike AddIndexTime, this method takes no time argument, so the time is produced on the
        /// native side. It returns an int, as AddIndexTime does.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(129)]
        int AddIndexTimeNow();
        /// <summary>
        /// Takes nothing and returns nothing. A failure shows only as an exception.
        /// </summary>
        [DispId(130)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CopyToClipBoard();
        /// <summary>
        /// ResetElapsedStartTime (132) and AddIndexTimeElapsedNow (133) sit beside the read/write
        /// ElapsedStartTime property (232). ElapsedStartTime lets a caller read or set the same
        /// start value directly.
        /// </summary>
        [DispId(132)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ResetElapsedStartTime();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(133)]
        int AddIndexTimeElapsedNow();
        /// <summary>
        /// Returns an OLE_COLOR uint, the same type AddChannel takes for AColor. The result can
        /// therefore be passed straight into AddChannel.
        /// </summary>
        [DispId(134)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        uint GetNextChannelColor();
        /// <summary>
        /// Label channels use their own DispId block (135–156) and their own index space, counted
        /// by the read-only LabelChannelCount (138). AddLabelChannel takes a double position rather
        /// than an index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(135)]
        void AddLabelChannel([In] double YPosition);
        /// <summary>
        /// RemoveLabelChannel (136) takes one index. RemoveAllLabelChannels (137) takes none.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(136)]
        void RemoveLabelChannel([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(137)]
        void RemoveAllLabelChannels();
        /// <summary>
        /// Label text is addressed by two ints, Channel and then Index, like channel data. Each
        /// label channel's position, font name, size, colour and style flags are addressed by one
        /// Index only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(139)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetLabelChannelText([In] int Channel, [In] int Index);
        /// <summary>
        /// The text goes over as a BSTR, is freed after the call, and passes null as a null BSTR.
        /// </summary>
        [DispId(140)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetLabelChannelText([In] int Channel, [In] int Index, [In][MarshalAs(UnmanagedType.BStr)] string Value);
        /// <summary>
        /// The Y position of a label channel is a double, read and written by the 141/142 pair.
        /// </summary>
        [DispId(141)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        double GetLabelChannelYPosition([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(142)]
        void SetLabelChannelYPosition([In] int Index, [In] double Value);
        /// <summary>
        /// Label fonts are set piece by piece through name, size, colour and four style flags
        /// (143–156). Title, axis and legend fonts are instead set as whole stdole.IFontDisp
        /// objects.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(143)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetLabelChannelFontName([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(144)]
        void SetLabelChannelFontName([In] int Index, [In][MarshalAs(UnmanagedType.BStr)] string Value);
        /// <summary>
        /// Font size is a plain int for both the getter (145) and the setter (146).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(145)]
        int GetLabelChannelFontSize([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(146)]
        void SetLabelChannelFontSize([In] int Index, [In] int Value);
        /// <summary>
        /// Font colour uses the same OLE_COLOR encoding as the channel colours.
        /// </summary>
        [DispId(147)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        uint GetLabelChannelFontColor([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(148)]
        void SetLabelChannelFontColor([In] int Index, [In][ComAliasName("stdole.OLE_COLOR")] uint Value);
        /// <summary>
        /// Bold (149/150), italic (151/152), underline (153/154) and strike-out (155/156) each have
        /// a VARIANT_BOOL getter and setter. Each getter takes the odd DispId and each setter the
        /// next even one.
        /// </summary>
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
        /// <summary>
        /// Returns a double from the native side and takes no arguments.
        /// </summary>
        [DispId(159)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        double GetNow();
        /// <summary>
        /// Marks one Channel, Index cell through its own call instead of a data value.
        /// GetChannelDataIsNull (124) and GetChannelDataStatus (218) read the same cell back.
        /// </summary>
        [DispId(161)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelDataNull([In] int Channel, [In] int Index);
        /// <summary>
        /// The limit setters run in blocks of four per limit, in the order show, value, colour,
        /// style. They are control upper 163–166, control lower 167–170, warning upper 171–174 and
        /// warning lower 175–178. The style setters are declared near the end of the interface with
        /// the other line-style members.
        /// </summary>
        [DispId(163)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitUpperShow([In] int Index, [In] bool Value);
        /// <summary>
        /// Value is one double per channel index. Its getter is GetChannelControlLimitUpperValue
        /// (181).
        /// </summary>
        [DispId(164)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitUpperValue([In] int Index, [In] double Value);
        /// <summary>
        /// Colour setters take OLE_COLOR. The matching getters return it at DispIds 182, 186, 190
        /// and 194.
        /// </summary>
        [DispId(165)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitUpperColor([In] int Index, [In][ComAliasName("stdole.OLE_COLOR")] uint Value);
        /// <summary>
        /// Starts the control lower block (167–170), which keeps the show, value, colour, style
        /// order of the upper block.
        /// </summary>
        [DispId(167)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitLowerShow([In] int Index, [In] bool Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(168)]
        void SetChannelControlLimitLowerValue([In] int Index, [In] double Value);
        [DispId(169)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitLowerColor([In] int Index, [In][ComAliasName("stdole.OLE_COLOR")] uint Value);
        /// <summary>
        /// Starts the warning upper block (171–174), laid out the same as the control limit blocks.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(171)]
        void SetChannelWarningLimitUpperShow([In] int Index, [In] bool Value);
        [DispId(172)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitUpperValue([In] int Index, [In] double Value);
        [DispId(173)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitUpperColor([In] int Index, [In][ComAliasName("stdole.OLE_COLOR")] uint Value);
        /// <summary>
        /// Starts the warning lower block (175–178), the last of the four limit setter blocks.
        /// </summary>
        [DispId(175)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitLowerShow([In] int Index, [In] bool Value);
        [DispId(176)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitLowerValue([In] int Index, [In] double Value);
        [DispId(177)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitLowerColor([In] int Index, [In][ComAliasName("stdole.OLE_COLOR")] uint Value);
        /// <summary>
        /// The getters mirror the setters 17 DispIds higher. For example, control upper show is set
        /// at 163 and read at 180, and warning lower colour is set at 177 and read at 194. The
        /// style getters are likewise declared separately, near the end.
        /// </summary>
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
        /// <summary>
        /// Control lower getters cover 184–187.
        /// </summary>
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
        /// <summary>
        /// Warning upper getters cover 188–191.
        /// </summary>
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
        /// <summary>
        /// Warning lower getters cover 192–195.
        /// </summary>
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
        /// Lock (200) and Unlock (201) take no arguments. Nothing in this declaration enforces
        /// pairing or nesting, so a managed caller that needs Unlock after a failure must put it in
        /// a finally block.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(200)]
        void Lock();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(201)]
        void Unlock();
        /// <summary>
        /// Legend visibility is a separate per-channel flag (202/203), apart from GetChannelVisible
        /// and SetChannelVisible (112/113).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(202)]
        bool GetChannelVisibleInLegend([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(203)]
        void SetChannelVisibleInLegend([In] int Index, [In] bool Value);
        /// <summary>
        /// Takes nothing and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(204)]
        void RepaintAll();
        /// <summary>
        /// SetBufferSize (208) and SetRingBufferSize (217) are write-only methods. MaxBufferSize
        /// (103) and MinBufferSize (111) are separate read/write int properties.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(208)]
        void SetBufferSize([In] int Value);
        /// <summary>
        /// Interval is a double by value. Data is marshaled as a VARIANT in the same way as in
        /// SetChannelsData, so a managed array arrives as a SAFEARRAY and null arrives as VT_EMPTY.
        /// </summary>
        [DispId(209)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AddData([In] double Interval, [In][MarshalAs(UnmanagedType.Struct)] object Data);
        /// <summary>
        /// Removes every vertical line. The lines are added one at a time through AddVerticalLine
        /// (211), declared near the end, and this interface has no call to remove a single one.
        /// </summary>
        [DispId(212)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void RemoveAllVerticalLines();
        /// <summary>
        /// SaveToXMLFile (213) and LoadFromXMLFile (214) pass a path as a BSTR, and the managed
        /// side checks nothing. The native side's failure HRESULTs surface as exceptions.
        /// </summary>
        [DispId(213)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SaveToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string FileName);
        [DispId(214)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void LoadFromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// ClearAllXMLComments (215) and AddXMLComment (216) work on one set of name/value entries
        /// held by the native side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(215)]
        void ClearAllXMLComments();
        /// <summary>
        /// ElementName and ElementValue are separate BSTRs, passed in that order. Swapping them
        /// compiles without error.
        /// </summary>
        [DispId(216)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AddXMLComment([In][MarshalAs(UnmanagedType.BStr)] string ElementName, [In][MarshalAs(UnmanagedType.BStr)] string ElementValue);
        /// <summary>
        /// Write-only int setter with no matching getter in this interface.
        /// </summary>
        [DispId(217)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetRingBufferSize([In] int Value);
        /// <summary>
        /// Takes nothing and returns nothing.
        /// </summary>
        [DispId(219)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Focus();
        /// <summary>
        /// SetLimitLinesOnTop (220) and SetGridLinesOnTop (229) are write-only: this interface has
        /// no getter for either flag.
        /// </summary>
        [DispId(220)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetLimitLinesOnTop([In] bool Value);
        /// <summary>
        /// The limit line width setters are 221–224, in the order control lower, control upper,
        /// warning lower, warning upper. This order differs from the upper-before-lower order of
        /// the show, value and colour setters.
        /// </summary>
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
        /// <summary>
        /// The width getters are 225–228 and follow the same lower-before-upper order as their
        /// setters, each exactly four DispIds higher.
        /// </summary>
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
        /// <summary>
        /// SaveToBitmap (230), SaveImageToBitmap (234) and SaveImageToMetaFile (235) each take only
        /// a BSTR path. SaveToMetaFile (125) has the same shape.
        /// </summary>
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
        /// Compression is a plain int and Progressive a VARIANT_BOOL. The interface does not state
        /// a valid range for Compression.
        /// </summary>
        [DispId(236)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SaveImageToJPEG([In][MarshalAs(UnmanagedType.BStr)] string FileName, [In] int Compression, [In] bool Progressive);
        /// <summary>
        /// Returns a 32-bit int. DispIds 4200, 4201, 4205, 4206 and 4300 sit well apart from the
        /// 1–242 range that every other member uses.
        /// </summary>
        [DispId(4200)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int GetObjectPointer();
        /// <summary>
        /// Takes the same Compression and Progressive pair as SaveImageToJPEG, but returns the
        /// result as a VARIANT converted to a managed object. The declaration fixes only the
        /// VARIANT, so callers must check the runtime type before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(4201)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetBytesJPEG([In] int Compression, [In] bool Progressive);
        /// <summary>
        /// X and Y are ints and Transparent a VARIANT_BOOL. DC travels as a 32-bit int, so any
        /// handle-sized value has to be narrowed to int before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(4300)]
        void iPaintToDC([In] int X, [In] int Y, [In] bool Transparent, [In] int DC);
        /// <summary>
        /// The members below are the properties and methods the ActiveX wrapper calls. Each property
        /// takes the DispId of the wrapper property that forwards to it. The wrapper gives its
        /// methods no DispId, so each method here takes the free number between its neighbours in
        /// the wrapper's member order (for example AddChannel 1 before RemoveChannel 2, and the
        /// limit line styles 166, 170, 174, 178 after the matching colour setters).
        /// </summary>
        [DispId(5)]
        int ChannelCount
        {
            // Only a get accessor is declared, so assigning ChannelCount does not compile. The
            // property takes one vtable slot and is reached through IDispatch as a propget on
            // DispId 5.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }
        /// <summary>
        /// IndexCount (6) is also get-only and is an int, the same type as the index arguments of
        /// the data methods.
        /// </summary>
        [DispId(6)]
        int IndexCount
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }
        /// <summary>
        /// MinXAxisData through MaxYAxisData (8–11) are get-only doubles. The read/write XAxisMin,
        /// XAxisMax, YAxisMin and YAxisMax (23, 24, 38, 39) are separate members, and
        /// SetXAxisMinMax and SetYAxisMinMax set both ends in one call.
        /// </summary>
        [DispId(8)]
        double MinXAxisData
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }
        [DispId(9)]
        double MaxXAxisData
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }
        [DispId(10)]
        double MinYAxisData
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }
        [DispId(11)]
        double MaxYAxisData
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }
        [DispId(19)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint AxisGridColor
        {
            // In a read/write property the get and set accessors are two vtable slots, get first,
            // and they share one DispId as propget and propput. Swapping the accessor order would
            // move the slots.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(20)]
        string TitleText
        {
            // The title string is a BSTR in both directions: the getter frees the native BSTR
            // after copying, and the setter allocates a temporary one.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(21)]
        int TitleMargin
        {
            // Margins in this interface are ints with no unit stated in the declaration.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(22)]
        stdole.IFontDisp TitleFont
        {
            // Both accessors carry an interface pointer. The getter returns a runtime callable
            // wrapper over the native font, and the setter passes a COM reference to whatever
            // stdole.IFontDisp the caller supplies.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        [DispId(23)]
        double XAxisMin
        {
            // XAxisMin and XAxisMax (23, 24) are read/write doubles covering the same ends that
            // SetXAxisMinMax sets together.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(24)]
        double XAxisMax
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(25)]
        int XAxisMargin
        {
            // XAxisMargin, XAxisLabelMargin and XAxisTitleMargin (25, 26, 30) are all ints.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(26)]
        int XAxisLabelMargin
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(27)]
        stdole.IFontDisp XAxisLabelFont
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        [DispId(28)]
        int XAxisLabelPrecision
        {
            // Precision is an int. How it is read depends on the native side and on PrecisionStyle
            // (196).
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(29)]
        string XAxisTitle
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(30)]
        int XAxisTitleMargin
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(31)]
        stdole.IFontDisp XAxisTitleFont
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        [DispId(32)]
        int XAxisTickMajorCount
        {
            // X axis ticks are described by count, length and colour for major (32–34) and minor
            // (35–37) ticks.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(33)]
        int XAxisTickMajorLength
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(34)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint XAxisTickMajorColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(35)]
        int XAxisTickMinorCount
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(36)]
        int XAxisTickMinorLength
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(37)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint XAxisTickMinorColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(38)]
        double YAxisMin
        {
            // The Y axis block (38–52) mirrors the X axis block (23–37) member for member at an
            // offset of exactly 15. For example, XAxisTitleFont 31 corresponds to YAxisTitleFont
            // 46, and XAxisTickMinorColor 37 to YAxisTickMinorColor 52.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(39)]
        double YAxisMax
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(40)]
        int YAxisMargin
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(41)]
        int YAxisLabelMargin
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(42)]
        stdole.IFontDisp YAxisLabelFont
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        [DispId(43)]
        int YAxisLabelPrecision
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(44)]
        string YAxisTitle
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(45)]
        int YAxisTitleMargin
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(46)]
        stdole.IFontDisp YAxisTitleFont
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        [DispId(47)]
        int YAxisTickMajorCount
        {
            // YAxisTickMajorCount (47) matches XAxisTickMajorCount (32) under the same offset of
            // 15.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(48)]
        int YAxisTickMajorLength
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(49)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint YAxisTickMajorColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(50)]
        int YAxisTickMinorCount
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(51)]
        int YAxisTickMinorLength
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(52)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint YAxisTickMinorColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(53)]
        TxiChannelLineStyle GridLineStyle
        {
            // The grid line style uses the TxiChannelLineStyle enum, the same type used for
            // channel and limit line styles. It is marshaled as its underlying integer type.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(54)]
        int OuterMarginLeft
        {
            // The four outer margins take consecutive DispIds 54–57 in the order left, top, right,
            // bottom.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(55)]
        int OuterMarginTop
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(56)]
        int OuterMarginRight
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(57)]
        int OuterMarginBottom
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(58)]
        int LegendWidth
        {
            // LegendWidth and LegendMargin (58, 59) are ints. LegendFont (60) is an IFontDisp, and
            // its colour is held separately in LegendFontColor (108).
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(59)]
        int LegendMargin
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(60)]
        stdole.IFontDisp LegendFont
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        [DispId(61)]
        bool ShowGrid
        {
            // ShowGrid, ShowLegend and ShowToolBar (61–63) are read/write VARIANT_BOOL flags.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(62)]
        bool ShowLegend
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(63)]
        bool ShowToolBar
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(64)]
        bool AutoScrollEnabled
        {
            // The scroll settings are a bool (64), an enum (65) and a double step (66).
            // AutoScrollFirstStyle (179) is a further enum declared later.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(65)]
        TxiAutoScroll AutoScrollType
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(66)]
        double AutoScrollStepSize
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(67)]
        bool AutoScaleEnabled
        {
            // AutoScaleEnabled (67) and AutoScaleHysterisis (68) are followed later by two bool
            // adjust flags, AutoScaleMinAdjustEnabled (157) and AutoScaleMaxAdjustEnabled (158).
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(68)]
        double AutoScaleHysterisis
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(69)]
        stdole.IFontDisp ToolBarActiveModeFont
        {
            // Each toolbar font (69, 70) has a matching colour property at 109 or 110. Font and
            // colour must be set separately.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        [DispId(70)]
        stdole.IFontDisp ToolBarInactiveModeFont
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        [DispId(71)]
        TxiStripChartMode ToolBarMode
        {
            // The toolbar mode is read and written as a TxiStripChartMode enum value.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(72)]
        int CursorChannel
        {
            // CursorChannel (72) and CursorIndex (99) are both ints. The cursor colours sit at
            // 73–75.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(73)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint CursorColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(74)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint CursorChannelBackgroundColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(75)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint CursorChannelFontColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(76)]
        TxiBevelStyle BorderStyle
        {
            // The border is a TxiBevelStyle enum value.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(77)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackGroundColor
        {
            // Colour properties in this interface all use the OLE_COLOR encoding, so the 0x80
            // high-byte system colour form is accepted by the type as well.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(102)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint TitleFontColor
        {
            // The font colour properties take DispIds 102 and 104–110. DispId 103 in between
            // belongs to MaxBufferSize.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(104)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint XAxisTitleFontColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(105)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint YAxisTitleFontColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(106)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint XAxisLabelFontColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(107)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint YAxisLabelFontColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(108)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint LegendFontColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(109)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ToolbarActiveModeFontColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(110)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ToolbarInactiveModeFontColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(81)]
        bool XAxisDateTimeEnabled
        {
            // XAxisDateTimeEnabled (81) is a bool, and XAxisDateTimeFormatString (82) is a BSTR
            // that is copied on every get and set.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(82)]
        string XAxisDateTimeFormatString
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(86)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint GridBackGroundColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(90)]
        TxPrinterOrientation PrinterOrientation
        {
            // PrinterOrientation (90) is an enum value. The four printer margins are doubles at
            // 89, 95, 96 and 97, unlike the int outer margins.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(89)]
        double PrinterMarginLeft
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(95)]
        double PrinterMarginTop
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(96)]
        double PrinterMarginRight
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(97)]
        double PrinterMarginBottom
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(98)]
        bool RestoreXYAxisOnPlotMode
        {
            // Read/write VARIANT_BOOL at DispId 98.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(103)]
        int MaxBufferSize
        {
            // MaxBufferSize and MinBufferSize are independent ints. This interface does not
            // enforce any order between them.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(111)]
        int MinBufferSize
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(99)]
        int CursorIndex
        {
            // CursorIndex is an int and pairs with CursorChannel (72).
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(116)]
        double PrinterCommentLineSpacing
        {
            // Comment line spacing is a double (116). The comment font is an IFontDisp (117), and
            // its colour is PrinterCommentLinesFontColor (233).
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(117)]
        stdole.IFontDisp PrinterCommentLinesFont
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        [DispId(127)]
        bool EnableDataDrawMinMax
        {
            // Read/write VARIANT_BOOL at DispId 127.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(128)]
        bool CursorHideAllOtherChannels
        {
            // Read/write VARIANT_BOOL at DispId 128.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(131)]
        bool XAxisShow
        {
            // XAxisShow (131) and YAxisShow (199) are separate bool flags, one per axis.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(138)]
        int LabelChannelCount
        {
            // Get-only count of label channels. It can be read but not set, as with ChannelCount.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }
        [DispId(157)]
        bool AutoScaleMinAdjustEnabled
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(158)]
        bool AutoScaleMaxAdjustEnabled
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(160)]
        bool DiscontinuousDataEnabled
        {
            // DiscontinuousDataEnabled (160) and InterpolateMissingDataPoints (197) are separate
            // bool flags. How they combine is decided on the native side.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(179)]
        TxiAutoScrollFirstStyle AutoScrollFirstStyle
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(196)]
        TxiPrecisionStyle PrecisionStyle
        {
            // The precision style is an enum at DispId 196.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(197)]
        bool InterpolateMissingDataPoints
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(198)]
        bool PrinterShowDialog
        {
            // Read/write VARIANT_BOOL at DispId 198.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(199)]
        bool YAxisShow
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(205)]
        int YAxisLabelWidth
        {
            // YAxisLabelWidth (205) is an int, and YAxisLabelWidthFixed (206) is a separate bool
            // next to it.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(206)]
        bool YAxisLabelWidthFixed
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(207)]
        bool YAxisReverseScale
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(210)]
        int UpdateFrameRate
        {
            // UpdateFrameRate (210) is an int, and AutoFrameRate (4206) is a bool in the high
            // DispId range.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(78)]
        bool Visible
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(231)]
        int ComponentHandle
        {
            // Get-only int. Any handle-sized value on the native side reaches managed code as a
            // 32-bit int.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }
        [DispId(232)]
        double ElapsedStartTime
        {
            // A read/write double that matches ResetElapsedStartTime (132) and
            // AddIndexTimeElapsedNow (133).
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(233)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint PrinterCommentLinesFontColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(237)]
        int DisplayStartIndex
        {
            // DisplayStartIndex (237) and DisplayStopIndex (238) are get-only ints.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }
        [DispId(238)]
        int DisplayStopIndex
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }
        [DispId(4205)]
        bool OptionSaveAllProperties
        {
            // Read/write VARIANT_BOOL in the high DispId range at 4205.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(239)]
        double AddYChannel1Now
        {
            // Declared as a read/write double property at DispId 239, so callers assign and read
            // it like any other property.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(4206)]
        bool AutoFrameRate
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(240)]
        bool Enabled
        {
            // Enabled, Width and Height take DispIds 240–242. Width and Height are ints.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(241)]
        int Width
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        [DispId(242)]
        int Height
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }
        /// <summary>
        /// Title goes as a BSTR, AColor as OLE_COLOR, LineStyle as an enum and LineWidth as an int,
        /// all positional. Each value can be changed later through the per-channel setters
        /// SetChannelTitle, SetChannelColor, SetChannelLineStyle and SetChannelLineWidth.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AddChannel([In][MarshalAs(UnmanagedType.BStr)] string Title, [In][ComAliasName("stdole.OLE_COLOR")] uint AColor, [In] TxiChannelLineStyle LineStyle, [In] int LineWidth);
        /// <summary>
        /// GetChannelLineStyle (92) and SetChannelLineStyle (93) fill the gap between
        /// SetChannelColor (91) and GetChannelLineWidth (94).
        /// </summary>
        [DispId(92)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        TxiChannelLineStyle GetChannelLineStyle([In] int Index);
        [DispId(93)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelLineStyle([In] int Index, [In] TxiChannelLineStyle Value);
        /// <summary>
        /// The seven arguments go in the fixed order upper show, value, style, then lower show,
        /// value, style. The call sets no colours or widths; those come from the single-limit
        /// setters. SetChannelWarningLimits (162) has the identical shape.
        /// </summary>
        [DispId(118)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimits([In] int Channel, [In] bool ShowUpper, [In] double UpperValue, [In] TxiChannelLineStyle UpperLineStyle, [In] bool ShowLower, [In] double LowerValue, [In] TxiChannelLineStyle LowerLineStyle);
        [DispId(162)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimits([In] int Channel, [In] bool ShowUpper, [In] double UpperValue, [In] TxiChannelLineStyle UpperLineStyle, [In] bool ShowLower, [In] double LowerValue, [In] TxiChannelLineStyle LowerLineStyle);
        /// <summary>
        /// Each style setter is the fourth member of its limit block. For control upper that block
        /// is 163 show, 164 value, 165 colour, 166 style.
        /// </summary>
        [DispId(166)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitUpperLineStyle([In] int Index, [In] TxiChannelLineStyle Value);
        [DispId(170)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelControlLimitLowerLineStyle([In] int Index, [In] TxiChannelLineStyle Value);
        [DispId(174)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitUpperLineStyle([In] int Index, [In] TxiChannelLineStyle Value);
        [DispId(178)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetChannelWarningLimitLowerLineStyle([In] int Index, [In] TxiChannelLineStyle Value);
        /// <summary>
        /// The style getters take 183, 187, 191 and 195, the last slot of each four-DispId getter
        /// block from 180 to 195.
        /// </summary>
        [DispId(183)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        TxiChannelLineStyle GetChannelControlLimitUpperLineStyle([In] int Index);
        [DispId(187)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        TxiChannelLineStyle GetChannelControlLimitLowerLineStyle([In] int Index);
        [DispId(191)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        TxiChannelLineStyle GetChannelWarningLimitUpperLineStyle([In] int Index);
        [DispId(195)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        TxiChannelLineStyle GetChannelWarningLimitLowerLineStyle([In] int Index);
        /// <summary>
        /// Position is a double, Color an OLE_COLOR, Width an int and Style the shared line-style
        /// enum. This interface offers no call to remove a single vertical line.
        /// </summary>
        [DispId(211)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AddVerticalLine([In] double Position, [In][ComAliasName("stdole.OLE_COLOR")] uint Color, [In] int Width, [In] TxiChannelLineStyle Style);
        /// <summary>
        /// Reads one Channel, Index cell and returns a TxiChannelDataSatus enum value rather than a
        /// bool, so it can report more than the null/not-null answer of GetChannelDataIsNull.
        /// </summary>
        [DispId(218)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        TxiChannelDataSatus GetChannelDataStatus([In] int Channel, [In] int Index);
    }
}

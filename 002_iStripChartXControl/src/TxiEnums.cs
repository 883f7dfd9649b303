// The enumerations the control's interface and the ActiveX wrapper name. Only the members the
// program uses are declared; for a type that is only named, its plainest members. The numbering
// is sequential from zero.
namespace iStripChartXControl
{
    
    /// <summary>
    /// Mode of the chart's toolbar, set through ToolBarMode.
    /// </summary>
    public enum TxiStripChartMode
    {
        modePlot,
        modeScrollX,
        modeScrollY,
        modeSizeX,
        modeSizeY,
        modeZoomBox,
    }
    
    public enum TxiChannelLineStyle
    {
        lineStyleSolid,
        lineStyleDash,
    }
    
    public enum TxiBevelStyle
    {
        bevelStyleNone,
        bevelStyleRaised,
        bevelStyleLowered,
    }
    
    public enum TxiAutoScroll
    {
        autoScrollSmooth,
        autoScrollStep,
    }
    
    public enum TxiAutoScrollFirstStyle
    {
        autoScrollFirstStyleNone,
    }
    
    public enum TxiPrecisionStyle
    {
        precisionStyleFixed,
    }
    
    /// <summary>
    /// The type name is spelled as the wrapper names it.
    /// </summary>
    public enum TxiChannelDataSatus
    {
        channelDataStatusValid,
        channelDataStatusNull,
    }
    
    public enum TxPrinterOrientation
    {
        printerOrientationPortrait,
        printerOrientationLandscape,
    }
}

/*
 * Wraps an ActiveX strip-chart control in a Windows Forms AxHost so that .NET code can set its
 * properties, call its methods and handle its events. The base class creates the control and then
 * calls AttachInterfaces, which stores the control's typed interface in ocx. From then on every
 * property and method checks ocx, throws InvalidActiveXStateException while it is null, and
 * otherwise forwards the call one-to-one. Colours cross the boundary as OLE colour uints and fonts
 * as IFontDisp objects, converted by AxHost helpers on every access. CreateSink attaches a
 * multicaster to the control's event interface through a connection-point cookie, DetachSink
 * disconnects it, and the internal RaiseOn methods fire the public events.
 */
#pragma warning disable 1591

using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.Drawing.Design;
using System.ComponentModel;
using System.Drawing;

namespace AxiStripChartXControl
{
	/// <summary>
	/// The class id in this attribute must match the string passed to the base constructor below.
	/// AxHost uses it to create the registered COM class, so creation fails on a machine where that
	/// class is not registered.
	/// </summary>
	[System.Windows.Forms.AxHost.ClsidAttribute("{d1120c80-28c7-11d3-85bf-00105ac8b715}")]
	[DesignTimeVisible(true)]
	[DefaultEvent("OnModeChange")]
	public class AxiStripChartX : System.Windows.Forms.AxHost
	{
		/// <summary>
		/// Typed interface of the live control, assigned only in AttachInterfaces. While it is
		/// null, every property and method below throws InvalidActiveXStateException instead of
		/// reaching the control, and CreateSink cannot build its connection cookie.
		/// </summary>
		private iStripChartXControl.IiStripChartX ocx = null;
		/// <summary>
		/// Event sink created in CreateSink and handed to the control's connection point; it is
		/// constructed with a reference to this wrapper.
		/// </summary>
		private AxiStripChartXEventMulticaster eventMulticaster = null;
		/// <summary>
		/// Registration handle for the event connection; DetachSink calls Disconnect on it. It
		/// remains null if CreateSink failed before assigning it.
		/// </summary>
		private System.Windows.Forms.AxHost.ConnectionPointCookie cookie = null;

		/// <summary>
		/// Passes the same class id as the ClsidAttribute so the base class knows which COM class
		/// to create; the control itself is not created here, so ocx is still null when the
		/// constructor returns.
		/// </summary>
		public AxiStripChartX() : base("d1120c80-28c7-11d3-85bf-00105ac8b715")
		{
			// Registers AboutBox as the handler the base class calls when an About box is
			// requested, for example from the designer's verb; because AboutBox also guards ocx,
			// asking before the control is attached throws.
			this.SetAboutBoxDelegate(new System.Windows.Forms.AxHost.AboutBoxDelegate(AboutBox));
		}


		/// <summary>
		/// DispId gives this member's dispatch id on the control's interface and
		/// DesignerSerializationVisibility.Hidden stops the designer from writing the value into
		/// generated code; both attributes recur on every property below. There is only a getter,
		/// so the count cannot be assigned through the wrapper.
		/// </summary>
		[DispId(5)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int ChannelCount
		{
			get
			{
				// Reading before AttachInterfaces has stored the interface, for example right
				// after construction, throws InvalidActiveXStateException carrying this property's
				// name and PropertyGet; the same guard opens every member in the class, with
				// PropertySet in setters and MethodInvoke in methods.
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ChannelCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				// The value is read from the control on every access; the wrapper caches nothing,
				// so two reads can differ if the control changed in between.
				return this.ocx.ChannelCount;
			}
		}

		/// <summary>
		/// Get-only, like ChannelCount. Index arguments given to methods such as GetIndexTime and
		/// GetChannelData are not compared with this count here, so an out-of-range index reaches
		/// the control unchanged.
		/// </summary>
		[DispId(6)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int IndexCount
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IndexCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.IndexCount;
			}
		}

		/// <summary>
		/// Get-only, whereas XAxisMin and XAxisMax further down also have setters; the wrapper does
		/// not relate the two pairs and returns whatever the control reports.
		/// </summary>
		[DispId(8)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double MinXAxisData
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MinXAxisData", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.MinXAxisData;
			}
		}

		/// <summary>
		/// Upper counterpart of MinXAxisData, likewise read-only and fetched fresh on each read.
		/// </summary>
		[DispId(9)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double MaxXAxisData
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaxXAxisData", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.MaxXAxisData;
			}
		}

		/// <summary>
		/// Y-axis counterpart of MinXAxisData; get-only and not linked in this class to the
		/// settable YAxisMin.
		/// </summary>
		[DispId(10)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double MinYAxisData
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MinYAxisData", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.MinYAxisData;
			}
		}

		/// <summary>
		/// Get-only upper Y value; compare the settable YAxisMax, which is a different dispatch id
		/// on the control.
		/// </summary>
		[DispId(11)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double MaxYAxisData
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaxYAxisData", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.MaxYAxisData;
			}
		}

		/// <summary>
		/// ComAliasName records that the control's own type for this property is an unsigned 32-bit
		/// value while the wrapper exposes System.Drawing.Color; every Color property carrying this
		/// alias converts in both directions on each access.
		/// </summary>
		[DispId(19)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color AxisGridColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AxisGridColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				// GetColorFromOleColor reads the uint in OLE layout with red in the low byte:
				// 0x000000FF comes back as red and 0x00FF0000 as blue. The OLE form has no alpha
				// byte, so any colour read here is fully opaque.
				return GetColorFromOleColor(this.ocx.AxisGridColor);
			}
			// Assigning Color.Red sends 255 (0x000000FF) to the control. A semi-transparent colour
			// loses its alpha on the way out, so reading the property back does not return an
			// equal Color.
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AxisGridColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				// GetOleColorFromColor gives the OLE form of the colour, a uint as the control's
				// property type is.
				this.ocx.AxisGridColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Strings are passed through in both directions without trimming or length checks; string
		/// marshalling is left to COM interop.
		/// </summary>
		[DispId(20)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string TitleText
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TitleText", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.TitleText;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TitleText", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.TitleText = value;
			}
		}

		/// <summary>
		/// Margins in this class are ints, while the printer margins further down are doubles. No
		/// range check is made here, so a negative or very large margin is handed to the control as
		/// given.
		/// </summary>
		[DispId(21)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int TitleMargin
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TitleMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.TitleMargin;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TitleMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.TitleMargin = value;
			}
		}

		/// <summary>
		/// ComAliasName marks the control's type as stdole.IFontDisp; the wrapper exposes
		/// System.Drawing.Font and converts between the two on every get and set.
		/// </summary>
		[DispId(22)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("stdole.IFontDisp")]
		public virtual System.Drawing.Font TitleFont
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TitleFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				// GetFontFromIFont converts the control's font object into a Font on each read.
				// Font objects cannot be modified, so to restyle the title assign a new Font to
				// this property.
				return (System.Drawing.Font)GetFontFromIFont(this.ocx.TitleFont);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TitleFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				// GetIFontFromFont returns a plain object, hence the cast to the IFontDisp type
				// the control's property expects; if the returned object does not support that
				// interface the cast throws InvalidCastException.
				this.ocx.TitleFont = (stdole.IFontDisp)GetIFontFromFont(value);
			}
		}

		/// <summary>
		/// Settable one end at a time; SetXAxisMinMax further down sends both ends to the control
		/// in a single call.
		/// </summary>
		[DispId(23)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double XAxisMin
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisMin;
			}
			// No comparison with XAxisMax is made before forwarding, so a minimum above the
			// current maximum is passed on unchanged.
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisMin = value;
			}
		}

		/// <summary>
		/// Counterpart of XAxisMin. ScrollXAxis and ZoomXAxis also act on the X axis, each with a
		/// single double argument.
		/// </summary>
		[DispId(24)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double XAxisMax
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisMax;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisMax = value;
			}
		}

		/// <summary>
		/// Int margin forwarded as is; XAxisLabelMargin and XAxisTitleMargin below are separate
		/// values with their own dispatch ids.
		/// </summary>
		[DispId(25)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int XAxisMargin
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisMargin;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisMargin = value;
			}
		}

		/// <summary>
		/// Another independent int margin; the wrapper performs no layout arithmetic with it.
		/// </summary>
		[DispId(26)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int XAxisLabelMargin
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisLabelMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisLabelMargin;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisLabelMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisLabelMargin = value;
			}
		}

		/// <summary>
		/// Same Font to IFontDisp conversion as TitleFont. The IFontDisp form carries no colour,
		/// which is why XAxisLabelFontColor exists as a separate property.
		/// </summary>
		[DispId(27)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("stdole.IFontDisp")]
		public virtual System.Drawing.Font XAxisLabelFont
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisLabelFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return (System.Drawing.Font)GetFontFromIFont(this.ocx.XAxisLabelFont);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisLabelFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisLabelFont = (stdole.IFontDisp)GetIFontFromFont(value);
			}
		}

		/// <summary>
		/// Int forwarded without bounds checks; PrecisionStyle further down is a separate enum
		/// property with its own dispatch id.
		/// </summary>
		[DispId(28)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int XAxisLabelPrecision
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisLabelPrecision", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisLabelPrecision;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisLabelPrecision", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisLabelPrecision = value;
			}
		}

		/// <summary>
		/// Plain string pass-through; its font and colour are set through XAxisTitleFont and
		/// XAxisTitleFontColor.
		/// </summary>
		[DispId(29)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string XAxisTitle
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisTitle;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisTitle = value;
			}
		}

		/// <summary>
		/// Title margin for the X axis, forwarded without validation.
		/// </summary>
		[DispId(30)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int XAxisTitleMargin
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTitleMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisTitleMargin;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTitleMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisTitleMargin = value;
			}
		}

		/// <summary>
		/// Font conversion as in TitleFont; pair it with XAxisTitleFontColor to set the colour.
		/// </summary>
		[DispId(31)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("stdole.IFontDisp")]
		public virtual System.Drawing.Font XAxisTitleFont
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTitleFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return (System.Drawing.Font)GetFontFromIFont(this.ocx.XAxisTitleFont);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTitleFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisTitleFont = (stdole.IFontDisp)GetIFontFromFont(value);
			}
		}

		/// <summary>
		/// Tick counts are plain ints with no check here, so zero or a negative value reaches the
		/// control unchanged.
		/// </summary>
		[DispId(32)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int XAxisTickMajorCount
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTickMajorCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisTickMajorCount;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTickMajorCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisTickMajorCount = value;
			}
		}

		/// <summary>
		/// Tick length forwarded unchanged; the minor-tick length below is a separate setting.
		/// </summary>
		[DispId(33)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int XAxisTickMajorLength
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTickMajorLength", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisTickMajorLength;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTickMajorLength", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisTickMajorLength = value;
			}
		}

		/// <summary>
		/// Converted like AxisGridColor: Color to OLE uint on set and back on get, with alpha
		/// dropped in both directions.
		/// </summary>
		[DispId(34)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color XAxisTickMajorColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTickMajorColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.XAxisTickMajorColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTickMajorColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisTickMajorColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Minor-tick count, independent of XAxisTickMajorCount in the wrapper; any relation
		/// between the two is up to the control.
		/// </summary>
		[DispId(35)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int XAxisTickMinorCount
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTickMinorCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisTickMinorCount;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTickMinorCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisTickMinorCount = value;
			}
		}

		/// <summary>
		/// Minor-tick length, forwarded as an int.
		/// </summary>
		[DispId(36)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int XAxisTickMinorLength
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTickMinorLength", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisTickMinorLength;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTickMinorLength", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisTickMinorLength = value;
			}
		}

		/// <summary>
		/// Colour for minor X ticks, converted through the same OLE helpers as the other aliased
		/// colours.
		/// </summary>
		[DispId(37)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color XAxisTickMinorColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTickMinorColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.XAxisTickMinorColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTickMinorColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisTickMinorColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Y counterpart of XAxisMin; SetYAxisMinMax sends both Y ends at once, and ScrollYAxis and
		/// ZoomYAxis take a single double each.
		/// </summary>
		[DispId(38)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double YAxisMin
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisMin;
			}
			// Forwarded with no comparison against YAxisMax, so the order of the two ends is not
			// enforced here.
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisMin = value;
			}
		}

		/// <summary>
		/// Upper Y bound, settable separately; YAxisReverseScale further down is a different
		/// property and is not touched by this setter.
		/// </summary>
		[DispId(39)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double YAxisMax
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisMax;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisMax = value;
			}
		}

		/// <summary>
		/// Y-axis margin forwarded as an int, mirroring XAxisMargin.
		/// </summary>
		[DispId(40)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int YAxisMargin
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisMargin;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisMargin = value;
			}
		}

		/// <summary>
		/// Y label margin; the separate YAxisLabelWidth and YAxisLabelWidthFixed properties further
		/// down are not adjusted by it in this wrapper.
		/// </summary>
		[DispId(41)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int YAxisLabelMargin
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisLabelMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisLabelMargin;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisLabelMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisLabelMargin = value;
			}
		}

		/// <summary>
		/// Font conversion as in TitleFont, with YAxisLabelFontColor supplying the colour
		/// separately.
		/// </summary>
		[DispId(42)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("stdole.IFontDisp")]
		public virtual System.Drawing.Font YAxisLabelFont
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisLabelFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return (System.Drawing.Font)GetFontFromIFont(this.ocx.YAxisLabelFont);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisLabelFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisLabelFont = (stdole.IFontDisp)GetIFontFromFont(value);
			}
		}

		/// <summary>
		/// Y-axis counterpart of XAxisLabelPrecision; forwarded without bounds checks.
		/// </summary>
		[DispId(43)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int YAxisLabelPrecision
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisLabelPrecision", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisLabelPrecision;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisLabelPrecision", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisLabelPrecision = value;
			}
		}

		/// <summary>
		/// Y-axis title text, passed through unchanged.
		/// </summary>
		[DispId(44)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string YAxisTitle
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisTitle;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisTitle = value;
			}
		}

		/// <summary>
		/// Y-axis title margin forwarded as an int.
		/// </summary>
		[DispId(45)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int YAxisTitleMargin
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTitleMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisTitleMargin;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTitleMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisTitleMargin = value;
			}
		}

		/// <summary>
		/// Font for the Y-axis title, converted to IFontDisp; colour is set through
		/// YAxisTitleFontColor.
		/// </summary>
		[DispId(46)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("stdole.IFontDisp")]
		public virtual System.Drawing.Font YAxisTitleFont
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTitleFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return (System.Drawing.Font)GetFontFromIFont(this.ocx.YAxisTitleFont);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTitleFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisTitleFont = (stdole.IFontDisp)GetIFontFromFont(value);
			}
		}

		/// <summary>
		/// Major Y tick count; zero or negative values are not filtered by the wrapper.
		/// </summary>
		[DispId(47)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int YAxisTickMajorCount
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTickMajorCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisTickMajorCount;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTickMajorCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisTickMajorCount = value;
			}
		}

		/// <summary>
		/// Major Y tick length as an int.
		/// </summary>
		[DispId(48)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int YAxisTickMajorLength
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTickMajorLength", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisTickMajorLength;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTickMajorLength", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisTickMajorLength = value;
			}
		}

		/// <summary>
		/// Major Y tick colour, converted with GetColorFromOleColor and GetOleColorFromColor.
		/// </summary>
		[DispId(49)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color YAxisTickMajorColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTickMajorColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.YAxisTickMajorColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTickMajorColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisTickMajorColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Minor Y tick count, independent in this wrapper of the major count.
		/// </summary>
		[DispId(50)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int YAxisTickMinorCount
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTickMinorCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisTickMinorCount;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTickMinorCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisTickMinorCount = value;
			}
		}

		/// <summary>
		/// Minor Y tick length as an int.
		/// </summary>
		[DispId(51)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int YAxisTickMinorLength
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTickMinorLength", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisTickMinorLength;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTickMinorLength", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisTickMinorLength = value;
			}
		}

		/// <summary>
		/// Minor Y tick colour, same conversion as the other aliased colour properties.
		/// </summary>
		[DispId(52)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color YAxisTickMinorColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTickMinorColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.YAxisTickMinorColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTickMinorColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisTickMinorColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Uses the same TxiChannelLineStyle enum as the channel and limit-line methods. Enum
		/// values are forwarded without a check that they are defined members, so an int cast to
		/// the enum reaches the control as is.
		/// </summary>
		[DispId(53)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual iStripChartXControl.TxiChannelLineStyle GridLineStyle
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GridLineStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.GridLineStyle;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GridLineStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.GridLineStyle = value;
			}
		}

		/// <summary>
		/// One of four outer margins, each a separate int property with its own dispatch id;
		/// setting one leaves the others unchanged in the wrapper.
		/// </summary>
		[DispId(54)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int OuterMarginLeft
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OuterMarginLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.OuterMarginLeft;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OuterMarginLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.OuterMarginLeft = value;
			}
		}

		/// <summary>
		/// Top outer margin, forwarded as an int.
		/// </summary>
		[DispId(55)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int OuterMarginTop
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OuterMarginTop", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.OuterMarginTop;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OuterMarginTop", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.OuterMarginTop = value;
			}
		}

		/// <summary>
		/// Right outer margin, forwarded as an int.
		/// </summary>
		[DispId(56)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int OuterMarginRight
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OuterMarginRight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.OuterMarginRight;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OuterMarginRight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.OuterMarginRight = value;
			}
		}

		/// <summary>
		/// Bottom outer margin, forwarded as an int.
		/// </summary>
		[DispId(57)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int OuterMarginBottom
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OuterMarginBottom", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.OuterMarginBottom;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OuterMarginBottom", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.OuterMarginBottom = value;
			}
		}

		/// <summary>
		/// Legend width as an int; ShowLegend further down is a separate switch and this setter
		/// does not change it.
		/// </summary>
		[DispId(58)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int LegendWidth
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LegendWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.LegendWidth;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LegendWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.LegendWidth = value;
			}
		}

		/// <summary>
		/// Legend margin forwarded without validation.
		/// </summary>
		[DispId(59)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int LegendMargin
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LegendMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.LegendMargin;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LegendMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.LegendMargin = value;
			}
		}

		/// <summary>
		/// Legend font converted to IFontDisp; LegendFontColor holds the colour.
		/// </summary>
		[DispId(60)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("stdole.IFontDisp")]
		public virtual System.Drawing.Font LegendFont
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LegendFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return (System.Drawing.Font)GetFontFromIFont(this.ocx.LegendFont);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LegendFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.LegendFont = (stdole.IFontDisp)GetIFontFromFont(value);
			}
		}

		/// <summary>
		/// Booleans go to the control as given; COM interop converts them to the form the interface
		/// declares.
		/// </summary>
		[DispId(61)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool ShowGrid
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowGrid", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.ShowGrid;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowGrid", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.ShowGrid = value;
			}
		}

		/// <summary>
		/// Switch for the legend, independent in the wrapper of LegendWidth and LegendMargin.
		/// </summary>
		[DispId(62)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool ShowLegend
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowLegend", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.ShowLegend;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowLegend", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.ShowLegend = value;
			}
		}

		/// <summary>
		/// Toolbar switch; the toolbar's fonts, font colours and mode are separate properties.
		/// </summary>
		[DispId(63)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool ShowToolBar
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowToolBar", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.ShowToolBar;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowToolBar", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.ShowToolBar = value;
			}
		}

		/// <summary>
		/// AutoScrollType, AutoScrollStepSize and AutoScrollFirstStyle are separate properties;
		/// this setter sends only the flag.
		/// </summary>
		[DispId(64)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool AutoScrollEnabled
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScrollEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.AutoScrollEnabled;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScrollEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.AutoScrollEnabled = value;
			}
		}

		/// <summary>
		/// Enum forwarded without a definedness check, like GridLineStyle.
		/// </summary>
		[DispId(65)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual iStripChartXControl.TxiAutoScroll AutoScrollType
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScrollType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.AutoScrollType;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScrollType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.AutoScrollType = value;
			}
		}

		/// <summary>
		/// Step size as a double, passed unchanged; zero or negative values are not rejected here.
		/// </summary>
		[DispId(66)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double AutoScrollStepSize
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScrollStepSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.AutoScrollStepSize;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScrollStepSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.AutoScrollStepSize = value;
			}
		}

		/// <summary>
		/// Switch for automatic scaling; the hysteresis value and the min and max adjust flags are
		/// set through their own properties.
		/// </summary>
		[DispId(67)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool AutoScaleEnabled
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScaleEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.AutoScaleEnabled;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScaleEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.AutoScaleEnabled = value;
			}
		}

		/// <summary>
		/// The name keeps its spelling because it must match the member of the control's interface
		/// that the call binds to.
		/// </summary>
		[DispId(68)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double AutoScaleHysterisis
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScaleHysterisis", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.AutoScaleHysterisis;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScaleHysterisis", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.AutoScaleHysterisis = value;
			}
		}

		/// <summary>
		/// Font for the toolbar's active mode, converted to IFontDisp; its colour comes from
		/// ToolbarActiveModeFontColor, whose name is written with a lower-case b.
		/// </summary>
		[DispId(69)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("stdole.IFontDisp")]
		public virtual System.Drawing.Font ToolBarActiveModeFont
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ToolBarActiveModeFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return (System.Drawing.Font)GetFontFromIFont(this.ocx.ToolBarActiveModeFont);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ToolBarActiveModeFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.ToolBarActiveModeFont = (stdole.IFontDisp)GetIFontFromFont(value);
			}
		}

		/// <summary>
		/// Inactive-mode toolbar font; its colour property is ToolbarInactiveModeFontColor, again
		/// spelled with a lower-case b.
		/// </summary>
		[DispId(70)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("stdole.IFontDisp")]
		public virtual System.Drawing.Font ToolBarInactiveModeFont
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ToolBarInactiveModeFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return (System.Drawing.Font)GetFontFromIFont(this.ocx.ToolBarInactiveModeFont);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ToolBarInactiveModeFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.ToolBarInactiveModeFont = (stdole.IFontDisp)GetIFontFromFont(value);
			}
		}

		/// <summary>
		/// Mode enum forwarded unchanged; any event the control raises in response arrives through
		/// the event sink, not through this setter.
		/// </summary>
		[DispId(71)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual iStripChartXControl.TxiStripChartMode ToolBarMode
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ToolBarMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.ToolBarMode;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ToolBarMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.ToolBarMode = value;
			}
		}

		/// <summary>
		/// Channel index for the cursor, forwarded as an int with no bounds check against
		/// ChannelCount.
		/// </summary>
		[DispId(72)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int CursorChannel
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorChannel", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.CursorChannel;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorChannel", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.CursorChannel = value;
			}
		}

		/// <summary>
		/// Cursor colour, converted between Color and the OLE uint like the other aliased colours.
		/// </summary>
		[DispId(73)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color CursorColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.CursorColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.CursorColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Background colour for the cursor channel display, converted through the OLE helpers.
		/// </summary>
		[DispId(74)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color CursorChannelBackgroundColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorChannelBackgroundColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.CursorChannelBackgroundColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorChannelBackgroundColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.CursorChannelBackgroundColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Font colour for the cursor channel display, converted through the OLE helpers.
		/// </summary>
		[DispId(75)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color CursorChannelFontColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorChannelFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.CursorChannelFontColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorChannelFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.CursorChannelFontColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Uses TxiBevelStyle from the control's interop assembly; values are forwarded without a
		/// definedness check.
		/// </summary>
		[DispId(76)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual iStripChartXControl.TxiBevelStyle BorderStyle
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BorderStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.BorderStyle;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BorderStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.BorderStyle = value;
			}
		}

		/// <summary>
		/// Control background colour; GridBackGroundColor further down is a separate property for
		/// the grid area.
		/// </summary>
		[DispId(77)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color BackGroundColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BackGroundColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.BackGroundColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BackGroundColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.BackGroundColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Colour for the title text, paired with TitleFont, whose IFontDisp form carries no
		/// colour.
		/// </summary>
		[DispId(102)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color TitleFontColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TitleFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.TitleFontColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TitleFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.TitleFontColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Colour for the X-axis title, paired with XAxisTitleFont.
		/// </summary>
		[DispId(104)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color XAxisTitleFontColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTitleFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.XAxisTitleFontColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisTitleFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisTitleFontColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Colour for the Y-axis title, paired with YAxisTitleFont.
		/// </summary>
		[DispId(105)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color YAxisTitleFontColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTitleFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.YAxisTitleFontColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisTitleFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisTitleFontColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Colour for X-axis labels, paired with XAxisLabelFont.
		/// </summary>
		[DispId(106)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color XAxisLabelFontColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisLabelFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.XAxisLabelFontColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisLabelFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisLabelFontColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Colour for Y-axis labels, paired with YAxisLabelFont.
		/// </summary>
		[DispId(107)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color YAxisLabelFontColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisLabelFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.YAxisLabelFontColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisLabelFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisLabelFontColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Colour for legend text, paired with LegendFont.
		/// </summary>
		[DispId(108)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color LegendFontColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LegendFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.LegendFontColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LegendFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.LegendFontColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Spelled Toolbar with a lower-case b while the matching font property is
		/// ToolBarActiveModeFont; a case-sensitive search for one name will not find the other.
		/// </summary>
		[DispId(109)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color ToolbarActiveModeFontColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ToolbarActiveModeFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.ToolbarActiveModeFontColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ToolbarActiveModeFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.ToolbarActiveModeFontColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Inactive-mode counterpart of ToolbarActiveModeFontColor, with the same lower-case b
		/// spelling.
		/// </summary>
		[DispId(110)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color ToolbarInactiveModeFontColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ToolbarInactiveModeFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.ToolbarInactiveModeFontColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ToolbarInactiveModeFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.ToolbarInactiveModeFontColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Date-time switch for the X axis; the format used is set separately through
		/// XAxisDateTimeFormatString.
		/// </summary>
		[DispId(81)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool XAxisDateTimeEnabled
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisDateTimeEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisDateTimeEnabled;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisDateTimeEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisDateTimeEnabled = value;
			}
		}

		/// <summary>
		/// Format string passed to the control as is; the wrapper does not parse or validate it.
		/// </summary>
		[DispId(82)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string XAxisDateTimeFormatString
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisDateTimeFormatString", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisDateTimeFormatString;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisDateTimeFormatString", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisDateTimeFormatString = value;
			}
		}

		/// <summary>
		/// Grid area background colour, distinct from BackGroundColor, converted through the OLE
		/// helpers.
		/// </summary>
		[DispId(86)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color GridBackGroundColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GridBackGroundColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.GridBackGroundColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GridBackGroundColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.GridBackGroundColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Note the enum type prefix is Tx rather than Txi as on the other enums; it comes from the
		/// control's interop assembly.
		/// </summary>
		[DispId(90)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual iStripChartXControl.TxPrinterOrientation PrinterOrientation
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterOrientation", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.PrinterOrientation;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterOrientation", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.PrinterOrientation = value;
			}
		}

		/// <summary>
		/// Printer margins are doubles, unlike the int screen margins above; units are whatever the
		/// control uses and are not converted here.
		/// </summary>
		[DispId(89)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double PrinterMarginLeft
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterMarginLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.PrinterMarginLeft;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterMarginLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.PrinterMarginLeft = value;
			}
		}

		/// <summary>
		/// Top printer margin as a double.
		/// </summary>
		[DispId(95)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double PrinterMarginTop
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterMarginTop", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.PrinterMarginTop;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterMarginTop", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.PrinterMarginTop = value;
			}
		}

		/// <summary>
		/// Right printer margin as a double.
		/// </summary>
		[DispId(96)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double PrinterMarginRight
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterMarginRight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.PrinterMarginRight;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterMarginRight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.PrinterMarginRight = value;
			}
		}

		/// <summary>
		/// Bottom printer margin as a double.
		/// </summary>
		[DispId(97)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double PrinterMarginBottom
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterMarginBottom", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.PrinterMarginBottom;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterMarginBottom", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.PrinterMarginBottom = value;
			}
		}

		/// <summary>
		/// Boolean option forwarded unchanged; the wrapper does not save or restore axis values
		/// itself.
		/// </summary>
		[DispId(98)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool RestoreXYAxisOnPlotMode
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RestoreXYAxisOnPlotMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.RestoreXYAxisOnPlotMode;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RestoreXYAxisOnPlotMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.RestoreXYAxisOnPlotMode = value;
			}
		}

		/// <summary>
		/// The wrapper does not check that MinBufferSize stays at or below this value;
		/// SetBufferSize and SetRingBufferSize further down are separate calls that do not go
		/// through this property.
		/// </summary>
		[DispId(103)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int MaxBufferSize
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaxBufferSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.MaxBufferSize;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaxBufferSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.MaxBufferSize = value;
			}
		}

		/// <summary>
		/// Lower buffer bound forwarded as an int; no comparison with MaxBufferSize is made here.
		/// </summary>
		[DispId(111)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int MinBufferSize
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MinBufferSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.MinBufferSize;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MinBufferSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.MinBufferSize = value;
			}
		}

		/// <summary>
		/// Cursor position as an int index, forwarded without a check against IndexCount.
		/// </summary>
		[DispId(99)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int CursorIndex
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorIndex", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.CursorIndex;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorIndex", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.CursorIndex = value;
			}
		}

		/// <summary>
		/// Line spacing for printed comment lines as a double; the lines themselves are managed by
		/// PrinterAddCommentLine and PrinterClearCommentLines.
		/// </summary>
		[DispId(116)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double PrinterCommentLineSpacing
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterCommentLineSpacing", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.PrinterCommentLineSpacing;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterCommentLineSpacing", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.PrinterCommentLineSpacing = value;
			}
		}

		/// <summary>
		/// Font for printed comment lines, converted to IFontDisp; PrinterCommentLinesFontColor
		/// sets its colour.
		/// </summary>
		[DispId(117)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("stdole.IFontDisp")]
		public virtual System.Drawing.Font PrinterCommentLinesFont
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterCommentLinesFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return (System.Drawing.Font)GetFontFromIFont(this.ocx.PrinterCommentLinesFont);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterCommentLinesFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.PrinterCommentLinesFont = (stdole.IFontDisp)GetIFontFromFont(value);
			}
		}

		/// <summary>
		/// Boolean drawing option forwarded unchanged.
		/// </summary>
		[DispId(127)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool EnableDataDrawMinMax
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnableDataDrawMinMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.EnableDataDrawMinMax;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnableDataDrawMinMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.EnableDataDrawMinMax = value;
			}
		}

		/// <summary>
		/// Boolean cursor option forwarded unchanged; it does not call SetChannelVisible for any
		/// channel in this wrapper.
		/// </summary>
		[DispId(128)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool CursorHideAllOtherChannels
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorHideAllOtherChannels", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.CursorHideAllOtherChannels;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorHideAllOtherChannels", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.CursorHideAllOtherChannels = value;
			}
		}

		/// <summary>
		/// X-axis visibility switch, paired with YAxisShow further down.
		/// </summary>
		[DispId(131)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool XAxisShow
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.XAxisShow;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XAxisShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.XAxisShow = value;
			}
		}

		/// <summary>
		/// Get-only count of label channels; AddLabelChannel, RemoveLabelChannel and
		/// RemoveAllLabelChannels are the methods this class offers to alter label channels.
		/// </summary>
		[DispId(138)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int LabelChannelCount
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LabelChannelCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.LabelChannelCount;
			}
		}

		/// <summary>
		/// Boolean adjustment switch for the lower end under auto scaling, independent here of the
		/// upper-end switch below.
		/// </summary>
		[DispId(157)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool AutoScaleMinAdjustEnabled
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScaleMinAdjustEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.AutoScaleMinAdjustEnabled;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScaleMinAdjustEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.AutoScaleMinAdjustEnabled = value;
			}
		}

		/// <summary>
		/// Upper-end counterpart of AutoScaleMinAdjustEnabled.
		/// </summary>
		[DispId(158)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool AutoScaleMaxAdjustEnabled
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScaleMaxAdjustEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.AutoScaleMaxAdjustEnabled;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScaleMaxAdjustEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.AutoScaleMaxAdjustEnabled = value;
			}
		}

		/// <summary>
		/// Boolean option forwarded unchanged; SetChannelDataNull and GetChannelDataIsNull are the
		/// per-point null calls in this class.
		/// </summary>
		[DispId(160)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool DiscontinuousDataEnabled
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DiscontinuousDataEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.DiscontinuousDataEnabled;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DiscontinuousDataEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.DiscontinuousDataEnabled = value;
			}
		}

		/// <summary>
		/// Enum forwarded without a definedness check, like the other enum properties.
		/// </summary>
		[DispId(179)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual iStripChartXControl.TxiAutoScrollFirstStyle AutoScrollFirstStyle
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScrollFirstStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.AutoScrollFirstStyle;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoScrollFirstStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.AutoScrollFirstStyle = value;
			}
		}

		/// <summary>
		/// Enum precision setting, separate from the int XAxisLabelPrecision and
		/// YAxisLabelPrecision.
		/// </summary>
		[DispId(196)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual iStripChartXControl.TxiPrecisionStyle PrecisionStyle
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrecisionStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.PrecisionStyle;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrecisionStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.PrecisionStyle = value;
			}
		}

		/// <summary>
		/// Boolean option forwarded unchanged.
		/// </summary>
		[DispId(197)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool InterpolateMissingDataPoints
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InterpolateMissingDataPoints", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.InterpolateMissingDataPoints;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InterpolateMissingDataPoints", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.InterpolateMissingDataPoints = value;
			}
		}

		/// <summary>
		/// Printing option; PrintChart takes no arguments, so settings such as this one are the
		/// only way this wrapper passes printing choices.
		/// </summary>
		[DispId(198)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool PrinterShowDialog
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterShowDialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.PrinterShowDialog;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterShowDialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.PrinterShowDialog = value;
			}
		}

		/// <summary>
		/// Y-axis visibility switch, paired with XAxisShow.
		/// </summary>
		[DispId(199)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool YAxisShow
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisShow;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisShow = value;
			}
		}

		/// <summary>
		/// Label width as an int; YAxisLabelWidthFixed below is a separate flag that this setter
		/// does not change.
		/// </summary>
		[DispId(205)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int YAxisLabelWidth
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisLabelWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisLabelWidth;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisLabelWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisLabelWidth = value;
			}
		}

		/// <summary>
		/// Boolean flag forwarded unchanged, separate from the width value itself.
		/// </summary>
		[DispId(206)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool YAxisLabelWidthFixed
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisLabelWidthFixed", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisLabelWidthFixed;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisLabelWidthFixed", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisLabelWidthFixed = value;
			}
		}

		/// <summary>
		/// Boolean flag forwarded unchanged; YAxisMin and YAxisMax are not swapped by the wrapper.
		/// </summary>
		[DispId(207)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool YAxisReverseScale
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisReverseScale", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.YAxisReverseScale;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("YAxisReverseScale", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.YAxisReverseScale = value;
			}
		}

		/// <summary>
		/// Frame rate as an int with no range check; AutoFrameRate further down is a separate flag.
		/// </summary>
		[DispId(210)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int UpdateFrameRate
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UpdateFrameRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.UpdateFrameRate;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UpdateFrameRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.UpdateFrameRate = value;
			}
		}

		/// <summary>
		/// Named with a Ctl prefix so it does not clash with the inherited Control.Visible, which
		/// acts on the host window; this one reads and writes the control's own Visible property,
		/// and the wrapper does not keep the two in step.
		/// </summary>
		[DispId(78)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool CtlVisible
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.Visible;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.Visible = value;
			}
		}

		/// <summary>
		/// Get-only int handle value from the control, returned as is.
		/// </summary>
		[DispId(231)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int ComponentHandle
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ComponentHandle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.ComponentHandle;
			}
		}

		/// <summary>
		/// Settable double; ResetElapsedStartTime and AddIndexTimeElapsedNow further down are the
		/// other members that use the elapsed-time name.
		/// </summary>
		[DispId(232)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual double ElapsedStartTime
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ElapsedStartTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.ElapsedStartTime;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ElapsedStartTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.ElapsedStartTime = value;
			}
		}

		/// <summary>
		/// Colour for printed comment lines, converted through the OLE helpers.
		/// </summary>
		[DispId(233)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[System.Runtime.InteropServices.ComAliasName("System.UInt32")]
		public virtual System.Drawing.Color PrinterCommentLinesFontColor
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterCommentLinesFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return GetColorFromOleColor(this.ocx.PrinterCommentLinesFontColor);
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterCommentLinesFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.PrinterCommentLinesFontColor = GetOleColorFromColor(value);
			}
		}

		/// <summary>
		/// Get-only start index of the displayed range, paired with DisplayStopIndex.
		/// </summary>
		[DispId(237)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int DisplayStartIndex
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayStartIndex", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.DisplayStartIndex;
			}
		}

		/// <summary>
		/// Get-only stop index of the displayed range.
		/// </summary>
		[DispId(238)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int DisplayStopIndex
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayStopIndex", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.DisplayStopIndex;
			}
		}

		/// <summary>
		/// Boolean option forwarded unchanged.
		/// </summary>
		[DispId(4205)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool OptionSaveAllProperties
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OptionSaveAllProperties", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.OptionSaveAllProperties;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OptionSaveAllProperties", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.OptionSaveAllProperties = value;
			}
		}

		/// <summary>
		/// The only property in this class marked Bindable, with BindableSupport.Default; otherwise
		/// it forwards a double like the rest.
		/// </summary>
		[DispId(239)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[Bindable(BindableSupport.Default)]
		public virtual double AddYChannel1Now
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddYChannel1Now", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.AddYChannel1Now;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddYChannel1Now", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.AddYChannel1Now = value;
			}
		}

		/// <summary>
		/// Boolean flag, separate from the int UpdateFrameRate.
		/// </summary>
		[DispId(4206)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool AutoFrameRate
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoFrameRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.AutoFrameRate;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoFrameRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.AutoFrameRate = value;
			}
		}

		/// <summary>
		/// Ctl prefix as for CtlVisible: this targets the control's own Enabled property, not the
		/// inherited Control.Enabled.
		/// </summary>
		[DispId(240)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool CtlEnabled
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.Enabled;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.Enabled = value;
			}
		}

		/// <summary>
		/// CtlWidth and CtlHeight are the control's own int size properties, separate from the
		/// Width and Height inherited from Control that size the host window; the wrapper does not
		/// keep them in step.
		/// </summary>
		[DispId(241)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int CtlWidth
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.Width;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.Width = value;
			}
		}

		/// <summary>
		/// Height counterpart of CtlWidth.
		/// </summary>
		[DispId(242)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int CtlHeight
		{
			get
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				return this.ocx.Height;
			}
			set
			{
				if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				this.ocx.Height = value;
			}
		}

		/// <summary>
		/// Methods follow the same guard as properties but pass MethodInvoke as the invoke kind.
		/// Here the position, flag and device context are forwarded as plain ints and a bool,
		/// without conversion.
		/// </summary>
		public virtual void iPaintToDC(int x, int y, bool transparent, int dC)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("iPaintToDC", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.iPaintToDC(x, y, transparent, dC);
		}

		/// <summary>
		/// Colour setters of this kind take the raw OLE colour as a uint, unlike the Color
		/// properties, while the matching getters return Color; to pass red use
		/// (uint)ColorTranslator.ToOle(Color.Red), which is 255.
		/// </summary>
		public virtual void SetChannelControlLimitLowerColor(int index, uint value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelControlLimitLowerColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelControlLimitLowerColor(index, value);
		}

		/// <summary>
		/// Line style for the lower control limit, forwarded as the enum value given.
		/// </summary>
		public virtual void SetChannelControlLimitLowerLineStyle(int index, iStripChartXControl.TxiChannelLineStyle value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelControlLimitLowerLineStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelControlLimitLowerLineStyle(index, value);
		}

		/// <summary>
		/// The warning-limit setters below mirror the control-limit ones: show flag, value, uint
		/// colour and line style, each a separate call taking the channel index first.
		/// </summary>
		public virtual void SetChannelWarningLimitUpperShow(int index, bool value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelWarningLimitUpperShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelWarningLimitUpperShow(index, value);
		}

		/// <summary>
		/// Limit value as a double; no check against the lower warning limit is made here.
		/// </summary>
		public virtual void SetChannelWarningLimitUpperValue(int index, double value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelWarningLimitUpperValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelWarningLimitUpperValue(index, value);
		}

		/// <summary>
		/// Raw OLE colour uint, as for SetChannelControlLimitLowerColor.
		/// </summary>
		public virtual void SetChannelWarningLimitUpperColor(int index, uint value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelWarningLimitUpperColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelWarningLimitUpperColor(index, value);
		}

		/// <summary>
		/// Upper warning limit line style forwarded unchanged.
		/// </summary>
		public virtual void SetChannelWarningLimitUpperLineStyle(int index, iStripChartXControl.TxiChannelLineStyle value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelWarningLimitUpperLineStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelWarningLimitUpperLineStyle(index, value);
		}

		/// <summary>
		/// Show flag for the lower warning limit.
		/// </summary>
		public virtual void SetChannelWarningLimitLowerShow(int index, bool value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelWarningLimitLowerShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelWarningLimitLowerShow(index, value);
		}

		/// <summary>
		/// Lower warning limit value; ordering against the upper value is not enforced by the
		/// wrapper.
		/// </summary>
		public virtual void SetChannelWarningLimitLowerValue(int index, double value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelWarningLimitLowerValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelWarningLimitLowerValue(index, value);
		}

		/// <summary>
		/// Raw OLE colour uint for the lower warning limit.
		/// </summary>
		public virtual void SetChannelWarningLimitLowerColor(int index, uint value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelWarningLimitLowerColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelWarningLimitLowerColor(index, value);
		}

		/// <summary>
		/// Line style for the lower warning limit.
		/// </summary>
		public virtual void SetChannelWarningLimitLowerLineStyle(int index, iStripChartXControl.TxiChannelLineStyle value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelWarningLimitLowerLineStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelWarningLimitLowerLineStyle(index, value);
		}

		/// <summary>
		/// The getters below read back the per-channel limit settings; indices are forwarded
		/// unchecked.
		/// </summary>
		public virtual bool GetChannelControlLimitUpperShow(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelControlLimitUpperShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelControlLimitUpperShow(index);
		}

		/// <summary>
		/// Returns the upper control limit value as the control reports it.
		/// </summary>
		public virtual double GetChannelControlLimitUpperValue(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelControlLimitUpperValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelControlLimitUpperValue(index);
		}

		/// <summary>
		/// Converts the control's uint back to Color, so a value set as 255 reads back as a colour
		/// with red 255, green 0, blue 0 and full alpha.
		/// </summary>
		public virtual System.Drawing.Color GetChannelControlLimitUpperColor(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelControlLimitUpperColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return GetColorFromOleColor(this.ocx.GetChannelControlLimitUpperColor(index));
		}

		/// <summary>
		/// Returns the enum value stored by the control, with no mapping in the wrapper.
		/// </summary>
		public virtual iStripChartXControl.TxiChannelLineStyle GetChannelControlLimitUpperLineStyle(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelControlLimitUpperLineStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelControlLimitUpperLineStyle(index);
		}

		/// <summary>
		/// Lower control limit show flag.
		/// </summary>
		public virtual bool GetChannelControlLimitLowerShow(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelControlLimitLowerShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelControlLimitLowerShow(index);
		}

		/// <summary>
		/// Lower control limit value.
		/// </summary>
		public virtual double GetChannelControlLimitLowerValue(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelControlLimitLowerValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelControlLimitLowerValue(index);
		}

		/// <summary>
		/// Colour getter converting the OLE uint to Color, like GetChannelControlLimitUpperColor.
		/// </summary>
		public virtual System.Drawing.Color GetChannelControlLimitLowerColor(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelControlLimitLowerColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return GetColorFromOleColor(this.ocx.GetChannelControlLimitLowerColor(index));
		}

		/// <summary>
		/// Lower control limit line style.
		/// </summary>
		public virtual iStripChartXControl.TxiChannelLineStyle GetChannelControlLimitLowerLineStyle(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelControlLimitLowerLineStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelControlLimitLowerLineStyle(index);
		}

		/// <summary>
		/// Warning-limit getters mirror the control-limit ones above.
		/// </summary>
		public virtual bool GetChannelWarningLimitUpperShow(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelWarningLimitUpperShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelWarningLimitUpperShow(index);
		}

		/// <summary>
		/// Upper warning limit value.
		/// </summary>
		public virtual double GetChannelWarningLimitUpperValue(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelWarningLimitUpperValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelWarningLimitUpperValue(index);
		}

		/// <summary>
		/// Upper warning limit colour converted from OLE form.
		/// </summary>
		public virtual System.Drawing.Color GetChannelWarningLimitUpperColor(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelWarningLimitUpperColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return GetColorFromOleColor(this.ocx.GetChannelWarningLimitUpperColor(index));
		}

		/// <summary>
		/// Upper warning limit line style.
		/// </summary>
		public virtual iStripChartXControl.TxiChannelLineStyle GetChannelWarningLimitUpperLineStyle(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelWarningLimitUpperLineStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelWarningLimitUpperLineStyle(index);
		}

		/// <summary>
		/// Lower warning limit show flag.
		/// </summary>
		public virtual bool GetChannelWarningLimitLowerShow(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelWarningLimitLowerShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelWarningLimitLowerShow(index);
		}

		/// <summary>
		/// Lower warning limit value.
		/// </summary>
		public virtual double GetChannelWarningLimitLowerValue(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelWarningLimitLowerValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelWarningLimitLowerValue(index);
		}

		/// <summary>
		/// Lower warning limit colour converted from OLE form.
		/// </summary>
		public virtual System.Drawing.Color GetChannelWarningLimitLowerColor(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelWarningLimitLowerColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return GetColorFromOleColor(this.ocx.GetChannelWarningLimitLowerColor(index));
		}

		/// <summary>
		/// Lower warning limit line style.
		/// </summary>
		public virtual iStripChartXControl.TxiChannelLineStyle GetChannelWarningLimitLowerLineStyle(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelWarningLimitLowerLineStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelWarningLimitLowerLineStyle(index);
		}

		/// <summary>
		/// The wrapper keeps no lock count or state: each Lock goes straight to the control, so
		/// pairing it with Unlock is left to the caller.
		/// </summary>
		public virtual void Lock()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Lock", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.Lock();
		}

		/// <summary>
		/// Forwarded directly; an Unlock without a preceding Lock is not detected here.
		/// </summary>
		public virtual void Unlock()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Unlock", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.Unlock();
		}

		/// <summary>
		/// Legend visibility per channel, separate from GetChannelVisible further down.
		/// </summary>
		public virtual bool GetChannelVisibleInLegend(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelVisibleInLegend", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelVisibleInLegend(index);
		}

		/// <summary>
		/// Legend visibility setter; it does not change the channel's plot visibility in this
		/// wrapper.
		/// </summary>
		public virtual void SetChannelVisibleInLegend(int index, bool value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelVisibleInLegend", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelVisibleInLegend(index, value);
		}

		/// <summary>
		/// Forwarded without arguments; the wrapper does not invalidate its own host window.
		/// </summary>
		public virtual void RepaintAll()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RepaintAll", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.RepaintAll();
		}

		/// <summary>
		/// Buffer size as an int; not checked against MinBufferSize or MaxBufferSize here.
		/// </summary>
		public virtual void SetBufferSize(int value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetBufferSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetBufferSize(value);
		}

		/// <summary>
		/// The data argument is typed object and forwarded without inspection, so what shapes of
		/// value the call accepts is decided by the control.
		/// </summary>
		public virtual void AddData(double interval, object data)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.AddData(interval, data);
		}

		/// <summary>
		/// Colour is a raw OLE uint here too; removal is only possible for all lines at once
		/// through RemoveAllVerticalLines.
		/// </summary>
		public virtual void AddVerticalLine(double position, uint color, int width, iStripChartXControl.TxiChannelLineStyle style)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddVerticalLine", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.AddVerticalLine(position, color, width, style);
		}

		/// <summary>
		/// The only vertical-line removal in this class, clearing every line added through
		/// AddVerticalLine.
		/// </summary>
		public virtual void RemoveAllVerticalLines()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RemoveAllVerticalLines", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.RemoveAllVerticalLines();
		}

		/// <summary>
		/// Path passed unchanged with no existence or permission checks; a failing call on the
		/// control side reaches the caller as an exception from COM interop.
		/// </summary>
		public virtual void SaveToXMLFile(string fileName)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveToXMLFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SaveToXMLFile(fileName);
		}

		/// <summary>
		/// Loading goes straight to the control; the wrapper does not refresh anything afterwards.
		/// </summary>
		public virtual void LoadFromXMLFile(string fileName)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LoadFromXMLFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.LoadFromXMLFile(fileName);
		}

		/// <summary>
		/// Clears the comments added through AddXMLComment.
		/// </summary>
		public virtual void ClearAllXMLComments()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClearAllXMLComments", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.ClearAllXMLComments();
		}

		/// <summary>
		/// Element name and value are forwarded as given; no XML escaping is done here.
		/// </summary>
		public virtual void AddXMLComment(string elementName, string elementValue)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddXMLComment", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.AddXMLComment(elementName, elementValue);
		}

		/// <summary>
		/// Ring buffer size as an int, forwarded without range checks.
		/// </summary>
		public virtual void SetRingBufferSize(int value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetRingBufferSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetRingBufferSize(value);
		}

		/// <summary>
		/// Channel comes first and point index second, the same order as GetChannelData and
		/// SetChannelData.
		/// </summary>
		public virtual iStripChartXControl.TxiChannelDataSatus GetChannelDataStatus(int channel, int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelDataStatus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelDataStatus(channel, index);
		}

		/// <summary>
		/// Shares its name with Control.Focus, which takes no arguments and returns bool, so this
		/// void method hides it; a caller holding the wrapper as a plain Control reference gets the
		/// inherited method instead.
		/// </summary>
		public virtual void Focus()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Focus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.Focus();
		}

		/// <summary>
		/// One-way switch: there is no matching getter in this class.
		/// </summary>
		public virtual void SetLimitLinesOnTop(bool value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLimitLinesOnTop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetLimitLinesOnTop(value);
		}

		/// <summary>
		/// Line-width setters and getters for the four limit lines follow, each taking the channel
		/// index first.
		/// </summary>
		public virtual void SetChannelControlLimitLowerLineWidth(int index, int value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelControlLimitLowerLineWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelControlLimitLowerLineWidth(index, value);
		}

		/// <summary>
		/// Upper control limit line width.
		/// </summary>
		public virtual void SetChannelControlLimitUpperLineWidth(int index, int value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelControlLimitUpperLineWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelControlLimitUpperLineWidth(index, value);
		}

		/// <summary>
		/// Lower warning limit line width.
		/// </summary>
		public virtual void SetChannelWarningLimitLowerLineWidth(int index, int value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelWarningLimitLowerLineWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelWarningLimitLowerLineWidth(index, value);
		}

		/// <summary>
		/// Upper warning limit line width.
		/// </summary>
		public virtual void SetChannelWarningLimitUpperLineWidth(int index, int value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelWarningLimitUpperLineWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelWarningLimitUpperLineWidth(index, value);
		}

		/// <summary>
		/// Width getters return the int stored by the control.
		/// </summary>
		public virtual int GetChannelControlLimitLowerLineWidth(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelControlLimitLowerLineWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelControlLimitLowerLineWidth(index);
		}

		/// <summary>
		/// Upper control limit width getter.
		/// </summary>
		public virtual int GetChannelControlLimitUpperLineWidth(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelControlLimitUpperLineWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelControlLimitUpperLineWidth(index);
		}

		/// <summary>
		/// Lower warning limit width getter.
		/// </summary>
		public virtual int GetChannelWarningLimitLowerLineWidth(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelWarningLimitLowerLineWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelWarningLimitLowerLineWidth(index);
		}

		/// <summary>
		/// Upper warning limit width getter.
		/// </summary>
		public virtual int GetChannelWarningLimitUpperLineWidth(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelWarningLimitUpperLineWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelWarningLimitUpperLineWidth(index);
		}

		/// <summary>
		/// One-way switch like SetLimitLinesOnTop, with no getter here.
		/// </summary>
		public virtual void SetGridLinesOnTop(bool value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetGridLinesOnTop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetGridLinesOnTop(value);
		}

		/// <summary>
		/// SaveToBitmap and SaveImageToBitmap forward to two different methods on the control; the
		/// wrapper adds nothing that tells them apart.
		/// </summary>
		public virtual void SaveToBitmap(string fileName)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveToBitmap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SaveToBitmap(fileName);
		}

		/// <summary>
		/// File name forwarded unchanged.
		/// </summary>
		public virtual void SaveImageToBitmap(string fileName)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveImageToBitmap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SaveImageToBitmap(fileName);
		}

		/// <summary>
		/// Metafile export; SaveToMetaFile further down forwards to a different control method.
		/// </summary>
		public virtual void SaveImageToMetaFile(string fileName)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveImageToMetaFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SaveImageToMetaFile(fileName);
		}

		/// <summary>
		/// Compression is an int and progressive a bool, forwarded without range checks;
		/// GetBytesJPEG takes the same pair.
		/// </summary>
		public virtual void SaveImageToJPEG(string fileName, int compression, bool progressive)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveImageToJPEG", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SaveImageToJPEG(fileName, compression, progressive);
		}

		/// <summary>
		/// Returns the int as reported by the control, with no conversion.
		/// </summary>
		public virtual int GetObjectPointer()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetObjectPointer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetObjectPointer();
		}

		/// <summary>
		/// The result is typed object and returned as is, with no conversion to a byte array in the
		/// wrapper.
		/// </summary>
		public virtual object GetBytesJPEG(int compression, bool progressive)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetBytesJPEG", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetBytesJPEG(compression, progressive);
		}

		/// <summary>
		/// Takes no arguments; the Printer properties and comment-line methods in this class are
		/// where print settings are given.
		/// </summary>
		public virtual void PrintChart()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintChart", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.PrintChart();
		}

		/// <summary>
		/// Plot visibility per channel, distinct from GetChannelVisibleInLegend.
		/// </summary>
		public virtual bool GetChannelVisible(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelVisible(index);
		}

		/// <summary>
		/// Plot visibility setter; legend visibility is not changed here.
		/// </summary>
		public virtual void SetChannelVisible(int index, bool value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelVisible(index, value);
		}

		/// <summary>
		/// Clears lines added with PrinterAddCommentLine.
		/// </summary>
		public virtual void PrinterClearCommentLines()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterClearCommentLines", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.PrinterClearCommentLines();
		}

		/// <summary>
		/// Each call forwards one line of text unchanged.
		/// </summary>
		public virtual void PrinterAddCommentLine(string value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrinterAddCommentLine", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.PrinterAddCommentLine(value);
		}

		/// <summary>
		/// Sets both control limits of one channel in one call, upper trio first, then lower; for
		/// example (0, true, 10.0, style, true, 2.0, style) shows limits at 10 and 2 on channel 0.
		/// Colours and widths are still set through their own methods.
		/// </summary>
		public virtual void SetChannelControlLimits(int channel, bool showUpper, double upperValue, iStripChartXControl.TxiChannelLineStyle upperLineStyle, bool showLower, double lowerValue, iStripChartXControl.TxiChannelLineStyle lowerLineStyle)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelControlLimits", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelControlLimits(channel, showUpper, upperValue, upperLineStyle, showLower, lowerValue, lowerLineStyle);
		}

		/// <summary>
		/// Returns the double the control reports for the channel; index forwarded unchecked.
		/// </summary>
		public virtual double GetChannelMin(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelMin(index);
		}

		/// <summary>
		/// Channel maximum as reported by the control.
		/// </summary>
		public virtual double GetChannelMax(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelMax(index);
		}

		/// <summary>
		/// Channel mean as reported by the control.
		/// </summary>
		public virtual double GetChannelMean(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelMean", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelMean(index);
		}

		/// <summary>
		/// Forwarded without arguments; label channels have their own RemoveAllLabelChannels.
		/// </summary>
		public virtual void RemoveAllChannels()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RemoveAllChannels", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.RemoveAllChannels();
		}

		/// <summary>
		/// Differs from SetChannelData only by the letter s; this one takes an index and an untyped
		/// object, the other a channel, an index and a double.
		/// </summary>
		public virtual void SetChannelsData(int index, object data)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelsData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelsData(index, data);
		}

		/// <summary>
		/// The double is passed by ref, so the caller must assign it before the call; both the bool
		/// result and any value written to data come from the control.
		/// </summary>
		public virtual bool GetChannelDataIsNull(int channel, int index, ref double data)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelDataIsNull", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelDataIsNull(channel, index, ref data);
		}

		/// <summary>
		/// Metafile save, a different control method from SaveImageToMetaFile above.
		/// </summary>
		public virtual void SaveToMetaFile(string fileName)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveToMetaFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SaveToMetaFile(fileName);
		}

		/// <summary>
		/// The control returns an IPicture, which GetPictureFromIPicture converts to an Image; the
		/// cast narrows the helper's object result to Image.
		/// </summary>
		public virtual System.Drawing.Image GetSnapShotPicture()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSnapShotPicture", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return (System.Drawing.Image)GetPictureFromIPicture(this.ocx.GetSnapShotPicture());
		}

		/// <summary>
		/// Returns the int the control gives back; AddIndexTime and AddIndexTimeElapsedNow are the
		/// related calls in this class.
		/// </summary>
		public virtual int AddIndexTimeNow()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddIndexTimeNow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.AddIndexTimeNow();
		}

		/// <summary>
		/// Forwarded without arguments.
		/// </summary>
		public virtual void CopyToClipBoard()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CopyToClipBoard", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.CopyToClipBoard();
		}

		/// <summary>
		/// Paired in name with ElapsedStartTime; the wrapper itself keeps no start time.
		/// </summary>
		public virtual void ResetElapsedStartTime()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResetElapsedStartTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.ResetElapsedStartTime();
		}

		/// <summary>
		/// Returns the int the control gives back, like AddIndexTimeNow.
		/// </summary>
		public virtual int AddIndexTimeElapsedNow()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddIndexTimeElapsedNow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.AddIndexTimeElapsedNow();
		}

		/// <summary>
		/// Converts the control's OLE uint to Color before returning.
		/// </summary>
		public virtual System.Drawing.Color GetNextChannelColor()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetNextChannelColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return GetColorFromOleColor(this.ocx.GetNextChannelColor());
		}

		/// <summary>
		/// Takes a vertical position as a double; the new label channel's index is not returned.
		/// </summary>
		public virtual void AddLabelChannel(double yPosition)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddLabelChannel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.AddLabelChannel(yPosition);
		}

		/// <summary>
		/// Index forwarded unchecked against LabelChannelCount.
		/// </summary>
		public virtual void RemoveLabelChannel(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RemoveLabelChannel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.RemoveLabelChannel(index);
		}

		/// <summary>
		/// Forwarded without arguments.
		/// </summary>
		public virtual void RemoveAllLabelChannels()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RemoveAllLabelChannels", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.RemoveAllLabelChannels();
		}

		/// <summary>
		/// Takes channel and index, unlike the label font getters below, which take a single index.
		/// </summary>
		public virtual string GetLabelChannelText(int channel, int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLabelChannelText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetLabelChannelText(channel, index);
		}

		/// <summary>
		/// Text forwarded as given.
		/// </summary>
		public virtual void SetLabelChannelText(int channel, int index, string value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLabelChannelText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetLabelChannelText(channel, index, value);
		}

		/// <summary>
		/// Position getter, counterpart of AddLabelChannel's argument.
		/// </summary>
		public virtual double GetLabelChannelYPosition(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLabelChannelYPosition", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetLabelChannelYPosition(index);
		}

		/// <summary>
		/// Position setter as a double.
		/// </summary>
		public virtual void SetLabelChannelYPosition(int index, double value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLabelChannelYPosition", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetLabelChannelYPosition(index, value);
		}

		/// <summary>
		/// Label fonts are set one attribute at a time through these methods rather than as a Font
		/// object.
		/// </summary>
		public virtual string GetLabelChannelFontName(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLabelChannelFontName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetLabelChannelFontName(index);
		}

		/// <summary>
		/// Font name string passed unchanged.
		/// </summary>
		public virtual void SetLabelChannelFontName(int index, string value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLabelChannelFontName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetLabelChannelFontName(index, value);
		}

		/// <summary>
		/// Font size as an int.
		/// </summary>
		public virtual int GetLabelChannelFontSize(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLabelChannelFontSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetLabelChannelFontSize(index);
		}

		/// <summary>
		/// Size forwarded without range checks.
		/// </summary>
		public virtual void SetLabelChannelFontSize(int index, int value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLabelChannelFontSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetLabelChannelFontSize(index, value);
		}

		/// <summary>
		/// Converts the OLE uint to Color, while the setter below takes a raw uint.
		/// </summary>
		public virtual System.Drawing.Color GetLabelChannelFontColor(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLabelChannelFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return GetColorFromOleColor(this.ocx.GetLabelChannelFontColor(index));
		}

		/// <summary>
		/// Raw OLE colour uint, for example 255 for red.
		/// </summary>
		public virtual void SetLabelChannelFontColor(int index, uint value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLabelChannelFontColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetLabelChannelFontColor(index, value);
		}

		/// <summary>
		/// Bold flag getter.
		/// </summary>
		public virtual bool GetLabelChannelFontBold(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLabelChannelFontBold", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetLabelChannelFontBold(index);
		}

		/// <summary>
		/// Bold flag setter.
		/// </summary>
		public virtual void SetLabelChannelFontBold(int index, bool value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLabelChannelFontBold", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetLabelChannelFontBold(index, value);
		}

		/// <summary>
		/// Italic flag getter.
		/// </summary>
		public virtual bool GetLabelChannelFontItalic(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLabelChannelFontItalic", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetLabelChannelFontItalic(index);
		}

		/// <summary>
		/// Italic flag setter.
		/// </summary>
		public virtual void SetLabelChannelFontItalic(int index, bool value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLabelChannelFontItalic", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetLabelChannelFontItalic(index, value);
		}

		/// <summary>
		/// Underline flag getter; the name keeps the control's UnderLine casing.
		/// </summary>
		public virtual bool GetLabelChannelFontUnderLine(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLabelChannelFontUnderLine", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetLabelChannelFontUnderLine(index);
		}

		/// <summary>
		/// Underline flag setter.
		/// </summary>
		public virtual void SetLabelChannelFontUnderLine(int index, bool value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLabelChannelFontUnderLine", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetLabelChannelFontUnderLine(index, value);
		}

		/// <summary>
		/// Strike-out flag getter.
		/// </summary>
		public virtual bool GetLabelChannelFontStrikeOut(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLabelChannelFontStrikeOut", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetLabelChannelFontStrikeOut(index);
		}

		/// <summary>
		/// Strike-out flag setter.
		/// </summary>
		public virtual void SetLabelChannelFontStrikeOut(int index, bool value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLabelChannelFontStrikeOut", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetLabelChannelFontStrikeOut(index, value);
		}

		/// <summary>
		/// Returns the double from the control, with no DateTime conversion in the wrapper.
		/// </summary>
		public virtual double GetNow()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetNow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetNow();
		}

		/// <summary>
		/// Channel first, point index second, as in SetChannelData.
		/// </summary>
		public virtual void SetChannelDataNull(int channel, int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelDataNull", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelDataNull(channel, index);
		}

		/// <summary>
		/// Warning-limit counterpart of SetChannelControlLimits with the same argument order: upper
		/// trio, then lower trio.
		/// </summary>
		public virtual void SetChannelWarningLimits(int channel, bool showUpper, double upperValue, iStripChartXControl.TxiChannelLineStyle upperLineStyle, bool showLower, double lowerValue, iStripChartXControl.TxiChannelLineStyle lowerLineStyle)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelWarningLimits", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelWarningLimits(channel, showUpper, upperValue, upperLineStyle, showLower, lowerValue, lowerLineStyle);
		}

		/// <summary>
		/// The control-limit setters below complete the set that starts with
		/// SetChannelControlLimitLowerColor above.
		/// </summary>
		public virtual void SetChannelControlLimitUpperShow(int index, bool value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelControlLimitUpperShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelControlLimitUpperShow(index, value);
		}

		/// <summary>
		/// Upper control limit value as a double.
		/// </summary>
		public virtual void SetChannelControlLimitUpperValue(int index, double value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelControlLimitUpperValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelControlLimitUpperValue(index, value);
		}

		/// <summary>
		/// Raw OLE colour uint, as for the other limit colour setters.
		/// </summary>
		public virtual void SetChannelControlLimitUpperColor(int index, uint value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelControlLimitUpperColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelControlLimitUpperColor(index, value);
		}

		/// <summary>
		/// Upper control limit line style.
		/// </summary>
		public virtual void SetChannelControlLimitUpperLineStyle(int index, iStripChartXControl.TxiChannelLineStyle value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelControlLimitUpperLineStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelControlLimitUpperLineStyle(index, value);
		}

		/// <summary>
		/// Lower control limit show flag.
		/// </summary>
		public virtual void SetChannelControlLimitLowerShow(int index, bool value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelControlLimitLowerShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelControlLimitLowerShow(index, value);
		}

		/// <summary>
		/// Lower control limit value; ordering against the upper value is not enforced here.
		/// </summary>
		public virtual void SetChannelControlLimitLowerValue(int index, double value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelControlLimitLowerValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelControlLimitLowerValue(index, value);
		}

		/// <summary>
		/// Also registered in the constructor as the base class's About box delegate.
		/// </summary>
		public virtual void AboutBox()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.AboutBox();
		}

		/// <summary>
		/// Title getter; the index is forwarded unchecked.
		/// </summary>
		public virtual string GetChannelTitle(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelTitle(index);
		}

		/// <summary>
		/// Title setter, passing the string unchanged.
		/// </summary>
		public virtual void SetChannelTitle(int index, string value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelTitle(index, value);
		}

		/// <summary>
		/// Sets one point of one channel; use SetChannelDataNull to mark a point as null instead.
		/// </summary>
		public virtual void SetChannelData(int channel, int index, double data)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelData(channel, index, data);
		}

		/// <summary>
		/// Returns the stored double; GetChannelDataIsNull reports whether a point is null.
		/// </summary>
		public virtual double GetChannelData(int channel, int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelData(channel, index);
		}

		/// <summary>
		/// Converts the OLE uint to Color.
		/// </summary>
		public virtual System.Drawing.Color GetChannelColor(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return GetColorFromOleColor(this.ocx.GetChannelColor(index));
		}

		/// <summary>
		/// Raw OLE colour uint; AddChannel takes its colour the same way.
		/// </summary>
		public virtual void SetChannelColor(int index, uint value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelColor(index, value);
		}

		/// <summary>
		/// Returns the channel's line style enum unchanged.
		/// </summary>
		public virtual iStripChartXControl.TxiChannelLineStyle GetChannelLineStyle(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelLineStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelLineStyle(index);
		}

		/// <summary>
		/// Sets the line style without a definedness check on the enum.
		/// </summary>
		public virtual void SetChannelLineStyle(int index, iStripChartXControl.TxiChannelLineStyle value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelLineStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelLineStyle(index, value);
		}

		/// <summary>
		/// Line width getter.
		/// </summary>
		public virtual int GetChannelLineWidth(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetChannelLineWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetChannelLineWidth(index);
		}

		/// <summary>
		/// Line width setter; zero or negative widths are not rejected here.
		/// </summary>
		public virtual void SetChannelLineWidth(int index, int value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetChannelLineWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetChannelLineWidth(index, value);
		}

		/// <summary>
		/// Returns the time for an index as a double.
		/// </summary>
		public virtual double GetIndexTime(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetIndexTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.GetIndexTime(index);
		}

		/// <summary>
		/// Forwarded without arguments.
		/// </summary>
		public virtual void ShowPropertyEditor()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowPropertyEditor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.ShowPropertyEditor();
		}

		/// <summary>
		/// The colour is a raw OLE uint, so AddChannel("Temp", 255, style, 1) adds a red channel;
		/// the new channel's index is not returned.
		/// </summary>
		public virtual void AddChannel(string title, uint aColor, iStripChartXControl.TxiChannelLineStyle lineStyle, int lineWidth)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddChannel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.AddChannel(title, aColor, lineStyle, lineWidth);
		}

		/// <summary>
		/// Index forwarded unchecked.
		/// </summary>
		public virtual void RemoveChannel(int index)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RemoveChannel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.RemoveChannel(index);
		}

		/// <summary>
		/// Each call goes straight through; the wrapper keeps no nesting count, so matching every
		/// BeginUpdate with EndUpdate is left to the caller.
		/// </summary>
		public virtual void BeginUpdate()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BeginUpdate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.BeginUpdate();
		}

		/// <summary>
		/// Forwarded without arguments; an unmatched call is not detected here.
		/// </summary>
		public virtual void EndUpdate()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EndUpdate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.EndUpdate();
		}

		/// <summary>
		/// Takes a time as a double and returns the int the control gives back.
		/// </summary>
		public virtual int AddIndexTime(double time)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddIndexTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			return this.ocx.AddIndexTime(time);
		}

		/// <summary>
		/// Forwarded without arguments; channel definitions are removed separately with
		/// RemoveAllChannels.
		/// </summary>
		public virtual void ClearData()
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClearData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.ClearData();
		}

		/// <summary>
		/// Single double argument forwarded unchanged.
		/// </summary>
		public virtual void ScrollXAxis(double value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScrollXAxis", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.ScrollXAxis(value);
		}

		/// <summary>
		/// Y counterpart of ScrollXAxis.
		/// </summary>
		public virtual void ScrollYAxis(double value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScrollYAxis", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.ScrollYAxis(value);
		}

		/// <summary>
		/// Sends both X ends in one call; no check that min is below max.
		/// </summary>
		public virtual void SetXAxisMinMax(double min, double max)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetXAxisMinMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetXAxisMinMax(min, max);
		}

		/// <summary>
		/// Y counterpart of SetXAxisMinMax.
		/// </summary>
		public virtual void SetYAxisMinMax(double min, double max)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetYAxisMinMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.SetYAxisMinMax(min, max);
		}

		/// <summary>
		/// Zoom factor forwarded unchanged.
		/// </summary>
		public virtual void ZoomXAxis(double value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ZoomXAxis", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.ZoomXAxis(value);
		}

		/// <summary>
		/// Y counterpart of ZoomXAxis.
		/// </summary>
		public virtual void ZoomYAxis(double value)
		{
			if (this.ocx == null) throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ZoomYAxis", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			this.ocx.ZoomYAxis(value);
		}


		/// <summary>
		/// Add all the event handlers required to connect to the ActiveX control's eventing
		/// interfaces.  This is private to the wrapper and is called by the base class when the
		/// wrapper should connect to the control's eventing interfaces.
		/// </summary>
		protected override void CreateSink()
		{
			// Every exception is swallowed, so if either step fails the wrapper keeps working but
			// none of the events below is ever raised and no error is reported.
			try 
			{
				// The multicaster is given this wrapper, and the internal RaiseOn methods further
				// down are reachable from code in this assembly.
				eventMulticaster = new AxiStripChartXEventMulticaster(this);
				// Connects the multicaster to the control's IiStripChartXEvents connection point
				// through ocx, so it depends on AttachInterfaces having set ocx; with ocx null the
				// cookie constructor throws and the catch hides it.
				cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, eventMulticaster, typeof(iStripChartXControl.IiStripChartXEvents));
			}
			catch(System.Exception)
			{ 
			}
		}


		/// <summary>
		/// Detaches the event handlers required to disconnect to the ActiveX control's eventing 
		/// interfaces.  Called by the base class when the wrapper is released and should detach
		/// from the ActiveX control's eventing interfaces.
		/// </summary>
		protected override void DetachSink()
		{
			// Exceptions are swallowed here as well, including the one from a null cookie when
			// CreateSink failed.
			try 
			{
				// Stops the control from calling the multicaster; cookie is not cleared
				// afterwards.
				cookie.Disconnect();
			}
			catch(System.Exception)
			{
			}
		}


		/// <summary>
		/// Gets the underlying ActiveX control.  Called by the base class when this wrapper is
		/// connected to its ActiveX control to give this wrapper access to the interfaces exposed
		/// by the ActiveX control.
		/// </summary>
		protected override void AttachInterfaces()
		{
			// Failure is swallowed: ocx then stays null and every property and method throws
			// InvalidActiveXStateException.
			try 
			{
				// GetOcx returns the created control as an object, and the cast asks it for the
				// IiStripChartX interface; a control that does not support it makes the cast throw
				// InvalidCastException.
				this.ocx = (iStripChartXControl.IiStripChartX)this.GetOcx();
			}
			catch(System.Exception)
			{
			}
		}



		// --------------------------------------
		// Class interface to ActiveX events
		// --------------------------------------


		// Simple delegate callbacks for each event

		public event System.EventHandler OnModeChange;
		/// <summary>
		/// These events are separate from events inherited from Control; handlers attached to the
		/// inherited ones are not called by the RaiseOn methods below.
		/// </summary>
		public event System.EventHandler OnDataUpdate;
		/// <summary>
		/// Plain EventHandler; callers get no data beyond sender and EventArgs.
		/// </summary>
		public event System.EventHandler OnCursorChange;
		/// <summary>
		/// Distinct from Control.Click; subscribing to Click does not receive this one.
		/// </summary>
		public event System.EventHandler OnClick;
		/// <summary>
		/// Distinct from Control.DoubleClick.
		/// </summary>
		public event System.EventHandler OnDblClick;
		/// <summary>
		/// Mouse and key events use delegate types from this namespace with dedicated argument
		/// classes, while the other events use EventHandler.
		/// </summary>
		public event AxiStripChartXControl.IiStripChartXEvents_OnMouseDownEventHandler OnMouseDown;
		/// <summary>
		/// Mouse move uses its own argument class, like OnMouseDown.
		/// </summary>
		public event AxiStripChartXControl.IiStripChartXEvents_OnMouseMoveEventHandler OnMouseMove;
		/// <summary>
		/// Mouse up uses its own argument class, like OnMouseDown.
		/// </summary>
		public event AxiStripChartXControl.IiStripChartXEvents_OnMouseUpEventHandler OnMouseUp;
		/// <summary>
		/// Plain EventHandler; read CursorIndex in the handler for the current value.
		/// </summary>
		public event System.EventHandler OnCursorIndexChange;
		/// <summary>
		/// Plain EventHandler; XAxisMax can be read in the handler.
		/// </summary>
		public event System.EventHandler OnXAxisMaxChange;
		/// <summary>
		/// Plain EventHandler; XAxisMin can be read in the handler.
		/// </summary>
		public event System.EventHandler OnXAxisMinChange;
		/// <summary>
		/// Plain EventHandler; YAxisMax can be read in the handler.
		/// </summary>
		public event System.EventHandler OnYAxisMaxChange;
		/// <summary>
		/// Plain EventHandler; YAxisMin can be read in the handler.
		/// </summary>
		public event System.EventHandler OnYAxisMinChange;
		/// <summary>
		/// Key events use their own argument classes, like the mouse events.
		/// </summary>
		public event AxiStripChartXControl.IiStripChartXEvents_OnKeyPressEventHandler OnKeyPress;
		/// <summary>
		/// Key down uses its own argument class.
		/// </summary>
		public event AxiStripChartXControl.IiStripChartXEvents_OnKeyDownEventHandler OnKeyDown;
		/// <summary>
		/// Key up uses its own argument class.
		/// </summary>
		public event AxiStripChartXControl.IiStripChartXEvents_OnKeyUpEventHandler OnKeyUp;


		// Delegates to fire each event from the multicaster

		internal void RaiseOnOnModeChange(object sender, System.EventArgs e)
		{
			// Checking for null first is needed because invoking an event with no subscribers
			// throws NullReferenceException; with no handler attached the call does nothing.
			if (this.OnModeChange != null) this.OnModeChange(sender, e);
		}

		internal void RaiseOnOnDataUpdate(object sender, System.EventArgs e)
		{
			// sender and e are forwarded as received, so handlers see whatever sender the caller
			// supplied, not necessarily this wrapper.
			if (this.OnDataUpdate != null) this.OnDataUpdate(sender, e);
		}

		internal void RaiseOnOnCursorChange(object sender, System.EventArgs e)
		{
			// Same null check and pass-through as RaiseOnOnModeChange.
			if (this.OnCursorChange != null) this.OnCursorChange(sender, e);
		}

		internal void RaiseOnOnClick(object sender, System.EventArgs e)
		{
			// Raises only this class's OnClick event, not Control.Click.
			if (this.OnClick != null) this.OnClick(sender, e);
		}

		internal void RaiseOnOnDblClick(object sender, System.EventArgs e)
		{
			// Raises only this class's OnDblClick event, not Control.DoubleClick.
			if (this.OnDblClick != null) this.OnDblClick(sender, e);
		}

		internal void RaiseOnOnMouseDown(object sender, AxiStripChartXControl.IiStripChartXEvents_OnMouseDownEvent e)
		{
			// Passes the typed mouse argument object through unchanged.
			if (this.OnMouseDown != null) this.OnMouseDown(sender, e);
		}

		internal void RaiseOnOnMouseMove(object sender, AxiStripChartXControl.IiStripChartXEvents_OnMouseMoveEvent e)
		{
			// Mouse move argument passed through unchanged.
			if (this.OnMouseMove != null) this.OnMouseMove(sender, e);
		}

		internal void RaiseOnOnMouseUp(object sender, AxiStripChartXControl.IiStripChartXEvents_OnMouseUpEvent e)
		{
			// Mouse up argument passed through unchanged.
			if (this.OnMouseUp != null) this.OnMouseUp(sender, e);
		}

		internal void RaiseOnOnCursorIndexChange(object sender, System.EventArgs e)
		{
			// Null check then invoke, as in the other raisers.
			if (this.OnCursorIndexChange != null) this.OnCursorIndexChange(sender, e);
		}

		internal void RaiseOnOnXAxisMaxChange(object sender, System.EventArgs e)
		{
			// Null check then invoke.
			if (this.OnXAxisMaxChange != null) this.OnXAxisMaxChange(sender, e);
		}

		internal void RaiseOnOnXAxisMinChange(object sender, System.EventArgs e)
		{
			// Null check then invoke.
			if (this.OnXAxisMinChange != null) this.OnXAxisMinChange(sender, e);
		}

		internal void RaiseOnOnYAxisMaxChange(object sender, System.EventArgs e)
		{
			// Null check then invoke.
			if (this.OnYAxisMaxChange != null) this.OnYAxisMaxChange(sender, e);
		}

		internal void RaiseOnOnYAxisMinChange(object sender, System.EventArgs e)
		{
			// Null check then invoke.
			if (this.OnYAxisMinChange != null) this.OnYAxisMinChange(sender, e);
		}

		internal void RaiseOnOnKeyPress(object sender, AxiStripChartXControl.IiStripChartXEvents_OnKeyPressEvent e)
		{
			// Passes the typed key argument object through unchanged.
			if (this.OnKeyPress != null) this.OnKeyPress(sender, e);
		}

		internal void RaiseOnOnKeyDown(object sender, AxiStripChartXControl.IiStripChartXEvents_OnKeyDownEvent e)
		{
			// Key down argument passed through unchanged.
			if (this.OnKeyDown != null) this.OnKeyDown(sender, e);
		}

		internal void RaiseOnOnKeyUp(object sender, AxiStripChartXControl.IiStripChartXEvents_OnKeyUpEvent e)
		{
			// Key up argument passed through unchanged; this is the last of the raisers.
			if (this.OnKeyUp != null) this.OnKeyUp(sender, e);
		}
	}
}

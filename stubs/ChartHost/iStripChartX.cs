// Stand-in for the ActiveX strip-chart control that the wrapper AxiStripChartX hosts. There is no
// COM here, so the stand-in AxHost creates this managed control in its place, found by the
// control's CLSID in [Guid]. It does the real work only for what the program uses (two channels,
// data by index time, the X-axis span, control limits, toolbar mode, mouse events); every other
// member of IiStripChartX throws NotImplementedException.
#pragma warning disable 1591

using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Windows.Forms;
using iStripChartXControl;

namespace ChartHost
{
	/// <summary>
	/// Index times are OLE automation dates (days). Each channel keeps one value per index time,
	/// NaN where none was set. The control is its own connection point for IiStripChartXEvents.
	/// </summary>
	[Guid("d1120c80-28c7-11d3-85bf-00105ac8b715")]
	[ComVisible(true)]
	public class iStripChartX : Control, IiStripChartX, IConnectionPointContainer, IConnectionPoint
	{
		private class Channel
		{
			public string Title;
			public bool Visible = true;
			public Color Color;
			public List<double> Data = new List<double>();
			public double Next = double.NaN;
			public bool UpperShow, LowerShow;
			public double UpperValue, LowerValue;
			public Color UpperColor = Color.Red, LowerColor = Color.Red;
			public TxiChannelLineStyle UpperStyle, LowerStyle;
		}

		private readonly List<Channel> channels = new List<Channel>();
		private readonly List<double> times = new List<double>();
		private readonly Dictionary<int, IiStripChartXEvents> sinks = new Dictionary<int, IiStripChartXEvents>();
		private int lastCookie;
		private int updateDepth;
		private double xAxisMin, xAxisMax = 10.0 / 60 / 24;
		private TxiStripChartMode toolBarMode;
		private bool enableDataDrawMinMax;

		public iStripChartX()
		{
			this.SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw | ControlStyles.UserPaint, true);
			this.BackColor = Color.White;
			// In this stub the chart always has exactly these two channels: nothing else adds to
			// or removes from the list, and AddChannel, RemoveChannel and RemoveAllChannels throw.
			// The ActiveX control adds and removes channels through those calls.
			this.channels.Add(new Channel { Title = "Channel 0", Color = Color.Blue });
			this.channels.Add(new Channel { Title = "Channel 1", Color = Color.DarkOrange });
		}

		/// <summary>
		/// Between BeginUpdate and EndUpdate nothing is repainted.
		/// </summary>
		private void Changed()
		{
			if (this.updateDepth == 0) this.Invalidate();
		}

		/// <summary>
		/// Index -1 is the last index time. Data set at index -1 waits for the next index time, as
		/// frmMAIN.UpdateChart sets the values before it adds the time they belong to.
		/// </summary>
		private int IndexOf(int index)
		{
			int i = index == -1 ? this.times.Count - 1 : index;
			if (i < 0 || i >= this.times.Count) throw new ArgumentOutOfRangeException("index");
			return i;
		}

		int IiStripChartX.ChannelCount { get { return this.channels.Count; } }
		int IiStripChartX.IndexCount { get { return this.times.Count; } }
		double IiStripChartX.XAxisMin { get { return this.xAxisMin; } set { this.xAxisMin = value; this.Changed(); } }
		double IiStripChartX.XAxisMax { get { return this.xAxisMax; } set { this.xAxisMax = value; this.Changed(); } }
		/// <summary>
		/// ToolBarMode and EnableDataDrawMinMax are only stored here. Nothing in this stub reads
		/// them, so setting them changes neither the drawing nor what a mouse drag does, whereas in
		/// the ActiveX control they take effect.
		/// </summary>
		TxiStripChartMode IiStripChartX.ToolBarMode { get { return this.toolBarMode; } set { this.toolBarMode = value; } }
		bool IiStripChartX.EnableDataDrawMinMax { get { return this.enableDataDrawMinMax; } set { this.enableDataDrawMinMax = value; } }

		void IiStripChartX.BeginUpdate()
		{
			this.updateDepth++;
		}

		void IiStripChartX.EndUpdate()
		{
			if (this.updateDepth > 0) this.updateDepth--;
			this.Changed();
		}

		int IiStripChartX.AddIndexTime(double Time)
		{
			this.times.Add(Time);
			foreach (Channel channel in this.channels)
			{
				channel.Data.Add(channel.Next);
				channel.Next = double.NaN;
			}
			this.Changed();
			return this.times.Count - 1;
		}

		int IiStripChartX.AddIndexTimeNow()
		{
			return ((IiStripChartX)this).AddIndexTime(DateTime.Now.ToOADate());
		}

		void IiStripChartX.ClearData()
		{
			this.times.Clear();
			foreach (Channel channel in this.channels) channel.Data.Clear();
			this.Changed();
		}

		void IiStripChartX.RepaintAll()
		{
			this.Invalidate();
		}

		bool IiStripChartX.GetChannelVisible(int Index) { return this.channels[Index].Visible; }
		void IiStripChartX.SetChannelVisible(int Index, bool Value) { this.channels[Index].Visible = Value; this.Changed(); }
		string IiStripChartX.GetChannelTitle(int Index) { return this.channels[Index].Title; }
		void IiStripChartX.SetChannelTitle(int Index, string Value) { this.channels[Index].Title = Value; this.Changed(); }
		void IiStripChartX.SetChannelData(int Channel, int Index, double Data)
		{
			if (Index == -1) this.channels[Channel].Next = Data;
			else this.channels[Channel].Data[this.IndexOf(Index)] = Data;
			this.Changed();
		}
		double IiStripChartX.GetChannelData(int Channel, int Index) { return this.channels[Channel].Data[this.IndexOf(Index)]; }
		uint IiStripChartX.GetChannelControlLimitUpperColor(int Index) { return (uint)ColorTranslator.ToOle(this.channels[Index].UpperColor); }
		uint IiStripChartX.GetChannelControlLimitLowerColor(int Index) { return (uint)ColorTranslator.ToOle(this.channels[Index].LowerColor); }
		void IiStripChartX.SetChannelControlLimitUpperColor(int Index, uint Value) { this.channels[Index].UpperColor = ColorTranslator.FromOle((int)Value); this.Changed(); }
		void IiStripChartX.SetChannelControlLimitLowerColor(int Index, uint Value) { this.channels[Index].LowerColor = ColorTranslator.FromOle((int)Value); this.Changed(); }

		void IiStripChartX.SetChannelControlLimits(int Channel, bool ShowUpper, double UpperValue, TxiChannelLineStyle UpperLineStyle, bool ShowLower, double LowerValue, TxiChannelLineStyle LowerLineStyle)
		{
			Channel c = this.channels[Channel];
			c.UpperShow = ShowUpper;
			c.UpperValue = UpperValue;
			c.UpperStyle = UpperLineStyle;
			c.LowerShow = ShowLower;
			c.LowerValue = LowerValue;
			c.LowerStyle = LowerLineStyle;
			this.Changed();
		}

		/// <summary>
		/// Draws the last (XAxisMax - XAxisMin) days of index time, ending at the last index time,
		/// with y scaled to the visible channels' data and shown limits in that span.
		/// </summary>
		protected override void OnPaint(PaintEventArgs e)
		{
			// Unlike the ActiveX control, this draws only a frame, the data lines, the shown
			// control limits, two Y labels, two time labels and a legend. No grid, title, axis
			// titles or toolbar is drawn, and the properties that would set them throw.
			base.OnPaint(e);
			Graphics g = e.Graphics;
			Rectangle plot = new Rectangle(60, 10, Math.Max(1, this.ClientSize.Width - 60 - 130), Math.Max(1, this.ClientSize.Height - 10 - 25));
			g.DrawRectangle(Pens.Black, plot);
			int first = 0, last = this.times.Count - 1;
			double span = this.xAxisMax - this.xAxisMin;
			double end = last >= 0 ? this.times[last] : DateTime.Now.ToOADate();
			double start = span > 0 ? end - span : (last >= 0 ? this.times[0] : end - 1);
			if (span > 0 && last >= 0)
			{
				first = this.times.BinarySearch(start);
				if (first < 0) first = ~first;
			}
			double min = double.MaxValue, max = double.MinValue;
			foreach (Channel c in this.channels)
			{
				if (!c.Visible) continue;
				for (int i = first; i <= last; i++)
				{
					if (double.IsNaN(c.Data[i])) continue;
					min = Math.Min(min, c.Data[i]);
					max = Math.Max(max, c.Data[i]);
				}
				if (c.UpperShow) { min = Math.Min(min, c.UpperValue); max = Math.Max(max, c.UpperValue); }
				if (c.LowerShow) { min = Math.Min(min, c.LowerValue); max = Math.Max(max, c.LowerValue); }
			}
			if (min > max) { min = 0; max = 1; }
			if (min == max) { min -= 1; max += 1; }
			double pad = (max - min) * 0.05;
			min -= pad;
			max += pad;
			Func<double, float> X = t => plot.Left + (float)((t - start) / (end - start == 0 ? 1 : end - start) * plot.Width);
			Func<double, float> Y = v => plot.Bottom - (float)((v - min) / (max - min) * plot.Height);
			g.DrawString(max.ToString("G4"), this.Font, Brushes.Black, 2, plot.Top);
			g.DrawString(min.ToString("G4"), this.Font, Brushes.Black, 2, plot.Bottom - this.Font.Height);
			g.DrawString(DateTime.FromOADate(start).ToString("HH:mm:ss"), this.Font, Brushes.Black, plot.Left, plot.Bottom + 4);
			g.DrawString(DateTime.FromOADate(end).ToString("HH:mm:ss"), this.Font, Brushes.Black, plot.Right - 50, plot.Bottom + 4);
			g.SetClip(plot);
			foreach (Channel c in this.channels)
			{
				if (!c.Visible) continue;
				if (c.UpperShow) this.DrawLimit(g, plot, Y(c.UpperValue), c.UpperColor, c.UpperStyle);
				if (c.LowerShow) this.DrawLimit(g, plot, Y(c.LowerValue), c.LowerColor, c.LowerStyle);
				List<PointF> points = new List<PointF>();
				for (int i = first; i <= last; i++)
				{
					if (!double.IsNaN(c.Data[i])) points.Add(new PointF(X(this.times[i]), Y(c.Data[i])));
				}
				using (Pen pen = new Pen(c.Color, 1))
				{
					if (points.Count > 1) g.DrawLines(pen, points.ToArray());
					else if (points.Count == 1) g.DrawEllipse(pen, points[0].X - 1, points[0].Y - 1, 2, 2);
				}
			}
			g.ResetClip();
			int y = plot.Top;
			foreach (Channel c in this.channels)
			{
				if (!c.Visible) continue;
				using (Pen pen = new Pen(c.Color, 2)) g.DrawLine(pen, plot.Right + 8, y + this.Font.Height / 2, plot.Right + 24, y + this.Font.Height / 2);
				g.DrawString(c.Title, this.Font, Brushes.Black, plot.Right + 28, y);
				y += this.Font.Height + 4;
			}
		}

		private void DrawLimit(Graphics g, Rectangle plot, float y, Color color, TxiChannelLineStyle style)
		{
			using (Pen pen = new Pen(color, 1))
			{
				if (style == TxiChannelLineStyle.lineStyleDash) pen.DashStyle = DashStyle.Dash;
				g.DrawLine(pen, plot.Left, y, plot.Right, y);
			}
		}

		/// <summary>
		/// Button: 1 left, 2 right, 4 middle.
		/// </summary>
		private static short ButtonOf(MouseButtons button)
		{
			return (short)((button & MouseButtons.Left) != 0 ? 1 : (button & MouseButtons.Right) != 0 ? 2 : (button & MouseButtons.Middle) != 0 ? 4 : 0);
		}

		/// <summary>
		/// Shift: 1 shift, 2 ctrl, 4 alt, added together.
		/// </summary>
		private static short ShiftOf()
		{
			Keys keys = Control.ModifierKeys;
			return (short)(((keys & Keys.Shift) != 0 ? 1 : 0) | ((keys & Keys.Control) != 0 ? 2 : 0) | ((keys & Keys.Alt) != 0 ? 4 : 0));
		}

		/// <summary>
		/// A copy of the sinks is called, so a handler may disconnect.
		/// </summary>
		private IiStripChartXEvents[] Sinks()
		{
			return new List<IiStripChartXEvents>(this.sinks.Values).ToArray();
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			base.OnMouseDown(e);
			foreach (IiStripChartXEvents sink in this.Sinks()) sink.OnMouseDown(ButtonOf(e.Button), ShiftOf(), e.X, e.Y);
		}

		protected override void OnMouseMove(MouseEventArgs e)
		{
			base.OnMouseMove(e);
			foreach (IiStripChartXEvents sink in this.Sinks()) sink.OnMouseMove(ShiftOf(), e.X, e.Y);
		}

		protected override void OnMouseUp(MouseEventArgs e)
		{
			base.OnMouseUp(e);
			foreach (IiStripChartXEvents sink in this.Sinks()) sink.OnMouseUp(ButtonOf(e.Button), ShiftOf(), e.X, e.Y);
		}

		/// <summary>
		/// The program shows its own menu from OnMouseDown. The context-menu message is not passed on
		/// to the host, which would otherwise open the host's ContextMenuStrip a second time.
		/// </summary>
		protected override void WndProc(ref Message m)
		{
			const int WM_CONTEXTMENU = 0x007B;
			if (m.Msg == WM_CONTEXTMENU) return;
			base.WndProc(ref m);
		}

		void IConnectionPointContainer.FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
		{
			ppCP = null;
			if (riid != typeof(IiStripChartXEvents).GUID) throw new COMException("No connection point for this interface.", unchecked((int)0x80040200));
			ppCP = this;
		}

		void IConnectionPoint.Advise(object pUnkSink, out int pdwCookie)
		{
			this.sinks.Add(++this.lastCookie, (IiStripChartXEvents)pUnkSink);
			pdwCookie = this.lastCookie;
		}

		void IConnectionPoint.Unadvise(int dwCookie)
		{
			this.sinks.Remove(dwCookie);
		}

		void IConnectionPoint.GetConnectionInterface(out Guid pIID) { pIID = typeof(IiStripChartXEvents).GUID; }
		void IConnectionPoint.GetConnectionPointContainer(out IConnectionPointContainer ppCPC) { ppCPC = this; }
		void IConnectionPoint.EnumConnections(out IEnumConnections ppEnum) { throw new NotImplementedException(); }
		void IConnectionPointContainer.EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { throw new NotImplementedException(); }

		// Members of IiStripChartX the program does not use.
		void IiStripChartX.RemoveChannel(int Index) { throw new NotImplementedException(); }
		/// <summary>
		/// These members and the rest below throw NotImplementedException in this stub, where the
		/// ActiveX control carries out the call. GetIndexTime throws too, although the times list
		/// holds the index times.
		/// </summary>
		void IiStripChartX.ScrollXAxis(double Value) { throw new NotImplementedException(); }
		void IiStripChartX.ScrollYAxis(double Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetXAxisMinMax(double Min, double Max) { throw new NotImplementedException(); }
		void IiStripChartX.SetYAxisMinMax(double Min, double Max) { throw new NotImplementedException(); }
		void IiStripChartX.ZoomXAxis(double Value) { throw new NotImplementedException(); }
		void IiStripChartX.ZoomYAxis(double Value) { throw new NotImplementedException(); }
		void IiStripChartX.AboutBox() { throw new NotImplementedException(); }
		uint IiStripChartX.GetChannelColor(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelColor(int Index, uint Value) { throw new NotImplementedException(); }
		int IiStripChartX.GetChannelLineWidth(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelLineWidth(int Index, int Value) { throw new NotImplementedException(); }
		double IiStripChartX.GetIndexTime(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.ShowPropertyEditor() { throw new NotImplementedException(); }
		void IiStripChartX.PrintChart() { throw new NotImplementedException(); }
		void IiStripChartX.PrinterClearCommentLines() { throw new NotImplementedException(); }
		void IiStripChartX.PrinterAddCommentLine(string Value) { throw new NotImplementedException(); }
		double IiStripChartX.GetChannelMin(int Index) { throw new NotImplementedException(); }
		double IiStripChartX.GetChannelMax(int Index) { throw new NotImplementedException(); }
		double IiStripChartX.GetChannelMean(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.RemoveAllChannels() { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelsData(int Index, object Data) { throw new NotImplementedException(); }
		bool IiStripChartX.GetChannelDataIsNull(int Channel, int Index, ref double Data) { throw new NotImplementedException(); }
		void IiStripChartX.SaveToMetaFile(string FileName) { throw new NotImplementedException(); }
		stdole.IPictureDisp IiStripChartX.GetSnapShotPicture() { throw new NotImplementedException(); }
		void IiStripChartX.CopyToClipBoard() { throw new NotImplementedException(); }
		void IiStripChartX.ResetElapsedStartTime() { throw new NotImplementedException(); }
		int IiStripChartX.AddIndexTimeElapsedNow() { throw new NotImplementedException(); }
		uint IiStripChartX.GetNextChannelColor() { throw new NotImplementedException(); }
		void IiStripChartX.AddLabelChannel(double YPosition) { throw new NotImplementedException(); }
		void IiStripChartX.RemoveLabelChannel(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.RemoveAllLabelChannels() { throw new NotImplementedException(); }
		string IiStripChartX.GetLabelChannelText(int Channel, int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetLabelChannelText(int Channel, int Index, string Value) { throw new NotImplementedException(); }
		double IiStripChartX.GetLabelChannelYPosition(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetLabelChannelYPosition(int Index, double Value) { throw new NotImplementedException(); }
		string IiStripChartX.GetLabelChannelFontName(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetLabelChannelFontName(int Index, string Value) { throw new NotImplementedException(); }
		int IiStripChartX.GetLabelChannelFontSize(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetLabelChannelFontSize(int Index, int Value) { throw new NotImplementedException(); }
		uint IiStripChartX.GetLabelChannelFontColor(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetLabelChannelFontColor(int Index, uint Value) { throw new NotImplementedException(); }
		bool IiStripChartX.GetLabelChannelFontBold(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetLabelChannelFontBold(int Index, bool Value) { throw new NotImplementedException(); }
		bool IiStripChartX.GetLabelChannelFontItalic(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetLabelChannelFontItalic(int Index, bool Value) { throw new NotImplementedException(); }
		bool IiStripChartX.GetLabelChannelFontUnderLine(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetLabelChannelFontUnderLine(int Index, bool Value) { throw new NotImplementedException(); }
		bool IiStripChartX.GetLabelChannelFontStrikeOut(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetLabelChannelFontStrikeOut(int Index, bool Value) { throw new NotImplementedException(); }
		double IiStripChartX.GetNow() { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelDataNull(int Channel, int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelControlLimitUpperShow(int Index, bool Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelControlLimitUpperValue(int Index, double Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelControlLimitLowerShow(int Index, bool Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelControlLimitLowerValue(int Index, double Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelWarningLimitUpperShow(int Index, bool Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelWarningLimitUpperValue(int Index, double Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelWarningLimitUpperColor(int Index, uint Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelWarningLimitLowerShow(int Index, bool Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelWarningLimitLowerValue(int Index, double Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelWarningLimitLowerColor(int Index, uint Value) { throw new NotImplementedException(); }
		bool IiStripChartX.GetChannelControlLimitUpperShow(int Index) { throw new NotImplementedException(); }
		double IiStripChartX.GetChannelControlLimitUpperValue(int Index) { return this.channels[Index].UpperValue; }
		bool IiStripChartX.GetChannelControlLimitLowerShow(int Index) { throw new NotImplementedException(); }
		double IiStripChartX.GetChannelControlLimitLowerValue(int Index) { return this.channels[Index].LowerValue; }
		bool IiStripChartX.GetChannelWarningLimitUpperShow(int Index) { throw new NotImplementedException(); }
		double IiStripChartX.GetChannelWarningLimitUpperValue(int Index) { throw new NotImplementedException(); }
		uint IiStripChartX.GetChannelWarningLimitUpperColor(int Index) { throw new NotImplementedException(); }
		bool IiStripChartX.GetChannelWarningLimitLowerShow(int Index) { throw new NotImplementedException(); }
		double IiStripChartX.GetChannelWarningLimitLowerValue(int Index) { throw new NotImplementedException(); }
		uint IiStripChartX.GetChannelWarningLimitLowerColor(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.Lock() { throw new NotImplementedException(); }
		void IiStripChartX.Unlock() { throw new NotImplementedException(); }
		bool IiStripChartX.GetChannelVisibleInLegend(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelVisibleInLegend(int Index, bool Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetBufferSize(int Value) { throw new NotImplementedException(); }
		void IiStripChartX.AddData(double Interval, object Data) { throw new NotImplementedException(); }
		void IiStripChartX.RemoveAllVerticalLines() { throw new NotImplementedException(); }
		void IiStripChartX.SaveToXMLFile(string FileName) { throw new NotImplementedException(); }
		void IiStripChartX.LoadFromXMLFile(string FileName) { throw new NotImplementedException(); }
		void IiStripChartX.ClearAllXMLComments() { throw new NotImplementedException(); }
		void IiStripChartX.AddXMLComment(string ElementName, string ElementValue) { throw new NotImplementedException(); }
		void IiStripChartX.SetRingBufferSize(int Value) { throw new NotImplementedException(); }
		void IiStripChartX.Focus() { throw new NotImplementedException(); }
		void IiStripChartX.SetLimitLinesOnTop(bool Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelControlLimitLowerLineWidth(int Index, int Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelControlLimitUpperLineWidth(int Index, int Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelWarningLimitLowerLineWidth(int Index, int Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelWarningLimitUpperLineWidth(int Index, int Value) { throw new NotImplementedException(); }
		int IiStripChartX.GetChannelControlLimitLowerLineWidth(int Index) { throw new NotImplementedException(); }
		int IiStripChartX.GetChannelControlLimitUpperLineWidth(int Index) { throw new NotImplementedException(); }
		int IiStripChartX.GetChannelWarningLimitLowerLineWidth(int Index) { throw new NotImplementedException(); }
		int IiStripChartX.GetChannelWarningLimitUpperLineWidth(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetGridLinesOnTop(bool Value) { throw new NotImplementedException(); }
		void IiStripChartX.SaveToBitmap(string FileName) { throw new NotImplementedException(); }
		void IiStripChartX.SaveImageToBitmap(string FileName) { throw new NotImplementedException(); }
		void IiStripChartX.SaveImageToMetaFile(string FileName) { throw new NotImplementedException(); }
		void IiStripChartX.SaveImageToJPEG(string FileName, int Compression, bool Progressive) { throw new NotImplementedException(); }
		int IiStripChartX.GetObjectPointer() { throw new NotImplementedException(); }
		object IiStripChartX.GetBytesJPEG(int Compression, bool Progressive) { throw new NotImplementedException(); }
		void IiStripChartX.iPaintToDC(int X, int Y, bool Transparent, int DC) { throw new NotImplementedException(); }
		void IiStripChartX.AddChannel(string Title, uint AColor, TxiChannelLineStyle LineStyle, int LineWidth) { throw new NotImplementedException(); }
		TxiChannelLineStyle IiStripChartX.GetChannelLineStyle(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelLineStyle(int Index, TxiChannelLineStyle Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelWarningLimits(int Channel, bool ShowUpper, double UpperValue, TxiChannelLineStyle UpperLineStyle, bool ShowLower, double LowerValue, TxiChannelLineStyle LowerLineStyle) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelControlLimitUpperLineStyle(int Index, TxiChannelLineStyle Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelControlLimitLowerLineStyle(int Index, TxiChannelLineStyle Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelWarningLimitUpperLineStyle(int Index, TxiChannelLineStyle Value) { throw new NotImplementedException(); }
		void IiStripChartX.SetChannelWarningLimitLowerLineStyle(int Index, TxiChannelLineStyle Value) { throw new NotImplementedException(); }
		TxiChannelLineStyle IiStripChartX.GetChannelControlLimitUpperLineStyle(int Index) { throw new NotImplementedException(); }
		TxiChannelLineStyle IiStripChartX.GetChannelControlLimitLowerLineStyle(int Index) { throw new NotImplementedException(); }
		TxiChannelLineStyle IiStripChartX.GetChannelWarningLimitUpperLineStyle(int Index) { throw new NotImplementedException(); }
		TxiChannelLineStyle IiStripChartX.GetChannelWarningLimitLowerLineStyle(int Index) { throw new NotImplementedException(); }
		void IiStripChartX.AddVerticalLine(double Position, uint Color, int Width, TxiChannelLineStyle Style) { throw new NotImplementedException(); }
		TxiChannelDataSatus IiStripChartX.GetChannelDataStatus(int Channel, int Index) { throw new NotImplementedException(); }
		double IiStripChartX.MinXAxisData { get { throw new NotImplementedException(); } }
		double IiStripChartX.MaxXAxisData { get { throw new NotImplementedException(); } }
		double IiStripChartX.MinYAxisData { get { throw new NotImplementedException(); } }
		double IiStripChartX.MaxYAxisData { get { throw new NotImplementedException(); } }
		uint IiStripChartX.AxisGridColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		string IiStripChartX.TitleText { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.TitleMargin { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		stdole.IFontDisp IiStripChartX.TitleFont { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.XAxisMargin { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.XAxisLabelMargin { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		stdole.IFontDisp IiStripChartX.XAxisLabelFont { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.XAxisLabelPrecision { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		string IiStripChartX.XAxisTitle { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.XAxisTitleMargin { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		stdole.IFontDisp IiStripChartX.XAxisTitleFont { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.XAxisTickMajorCount { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.XAxisTickMajorLength { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.XAxisTickMajorColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.XAxisTickMinorCount { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.XAxisTickMinorLength { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.XAxisTickMinorColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		double IiStripChartX.YAxisMin { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		double IiStripChartX.YAxisMax { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.YAxisMargin { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.YAxisLabelMargin { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		stdole.IFontDisp IiStripChartX.YAxisLabelFont { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.YAxisLabelPrecision { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		string IiStripChartX.YAxisTitle { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.YAxisTitleMargin { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		stdole.IFontDisp IiStripChartX.YAxisTitleFont { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.YAxisTickMajorCount { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.YAxisTickMajorLength { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.YAxisTickMajorColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.YAxisTickMinorCount { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.YAxisTickMinorLength { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.YAxisTickMinorColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		TxiChannelLineStyle IiStripChartX.GridLineStyle { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.OuterMarginLeft { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.OuterMarginTop { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.OuterMarginRight { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.OuterMarginBottom { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.LegendWidth { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.LegendMargin { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		stdole.IFontDisp IiStripChartX.LegendFont { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.ShowGrid { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.ShowLegend { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.ShowToolBar { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.AutoScrollEnabled { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		TxiAutoScroll IiStripChartX.AutoScrollType { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		double IiStripChartX.AutoScrollStepSize { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.AutoScaleEnabled { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		double IiStripChartX.AutoScaleHysterisis { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		stdole.IFontDisp IiStripChartX.ToolBarActiveModeFont { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		stdole.IFontDisp IiStripChartX.ToolBarInactiveModeFont { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.CursorChannel { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.CursorColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.CursorChannelBackgroundColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.CursorChannelFontColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		TxiBevelStyle IiStripChartX.BorderStyle { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.BackGroundColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.TitleFontColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.XAxisTitleFontColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.YAxisTitleFontColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.XAxisLabelFontColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.YAxisLabelFontColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.LegendFontColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.ToolbarActiveModeFontColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.ToolbarInactiveModeFontColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.XAxisDateTimeEnabled { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		string IiStripChartX.XAxisDateTimeFormatString { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.GridBackGroundColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		TxPrinterOrientation IiStripChartX.PrinterOrientation { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		double IiStripChartX.PrinterMarginLeft { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		double IiStripChartX.PrinterMarginTop { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		double IiStripChartX.PrinterMarginRight { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		double IiStripChartX.PrinterMarginBottom { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.RestoreXYAxisOnPlotMode { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.MaxBufferSize { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.MinBufferSize { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.CursorIndex { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		double IiStripChartX.PrinterCommentLineSpacing { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		stdole.IFontDisp IiStripChartX.PrinterCommentLinesFont { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.CursorHideAllOtherChannels { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.XAxisShow { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.LabelChannelCount { get { throw new NotImplementedException(); } }
		bool IiStripChartX.AutoScaleMinAdjustEnabled { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.AutoScaleMaxAdjustEnabled { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.DiscontinuousDataEnabled { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		TxiAutoScrollFirstStyle IiStripChartX.AutoScrollFirstStyle { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		TxiPrecisionStyle IiStripChartX.PrecisionStyle { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.InterpolateMissingDataPoints { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.PrinterShowDialog { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.YAxisShow { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.YAxisLabelWidth { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.YAxisLabelWidthFixed { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.YAxisReverseScale { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.UpdateFrameRate { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.ComponentHandle { get { throw new NotImplementedException(); } }
		double IiStripChartX.ElapsedStartTime { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		uint IiStripChartX.PrinterCommentLinesFontColor { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		int IiStripChartX.DisplayStartIndex { get { throw new NotImplementedException(); } }
		int IiStripChartX.DisplayStopIndex { get { throw new NotImplementedException(); } }
		bool IiStripChartX.OptionSaveAllProperties { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		double IiStripChartX.AddYChannel1Now { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
		bool IiStripChartX.AutoFrameRate { get { throw new NotImplementedException(); } set { throw new NotImplementedException(); } }
	}
}

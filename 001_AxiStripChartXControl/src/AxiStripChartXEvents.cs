// The event-argument classes, their handler delegates and the event sink of the ActiveX wrapper
// AxiStripChartX, which it names but does not declare. Written from the wrapper's use of them
// and from the control's event interface IiStripChartXEvents.
#pragma warning disable 1591

using System.Runtime.InteropServices;

namespace AxiStripChartXControl
{
	/// <summary>
	/// The fields are public and in lower case because the program reads them directly, as
	/// e.button, e.x and e.y.
	/// </summary>
	public class IiStripChartXEvents_OnMouseDownEvent
	{
		public short button;
		public short shift;
		public int x;
		public int y;

		public IiStripChartXEvents_OnMouseDownEvent(short button, short shift, int x, int y)
		{
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}

	public delegate void IiStripChartXEvents_OnMouseDownEventHandler(object sender, IiStripChartXEvents_OnMouseDownEvent e);

	public class IiStripChartXEvents_OnMouseMoveEvent
	{
		public short shift;
		public int x;
		public int y;

		public IiStripChartXEvents_OnMouseMoveEvent(short shift, int x, int y)
		{
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}

	public delegate void IiStripChartXEvents_OnMouseMoveEventHandler(object sender, IiStripChartXEvents_OnMouseMoveEvent e);

	public class IiStripChartXEvents_OnMouseUpEvent
	{
		public short button;
		public short shift;
		public int x;
		public int y;

		public IiStripChartXEvents_OnMouseUpEvent(short button, short shift, int x, int y)
		{
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}

	public delegate void IiStripChartXEvents_OnMouseUpEventHandler(object sender, IiStripChartXEvents_OnMouseUpEvent e);

	/// <summary>
	/// The key is passed by reference in the control's event, so a handler may change key and
	/// the sink copies it back to the control.
	/// </summary>
	public class IiStripChartXEvents_OnKeyPressEvent
	{
		public short key;

		public IiStripChartXEvents_OnKeyPressEvent(short key)
		{
			this.key = key;
		}
	}

	public delegate void IiStripChartXEvents_OnKeyPressEventHandler(object sender, IiStripChartXEvents_OnKeyPressEvent e);

	public class IiStripChartXEvents_OnKeyDownEvent
	{
		public short key;
		public short shift;

		public IiStripChartXEvents_OnKeyDownEvent(short key, short shift)
		{
			this.key = key;
			this.shift = shift;
		}
	}

	public delegate void IiStripChartXEvents_OnKeyDownEventHandler(object sender, IiStripChartXEvents_OnKeyDownEvent e);

	public class IiStripChartXEvents_OnKeyUpEvent
	{
		public short key;
		public short shift;

		public IiStripChartXEvents_OnKeyUpEvent(short key, short shift)
		{
			this.key = key;
			this.shift = shift;
		}
	}

	public delegate void IiStripChartXEvents_OnKeyUpEventHandler(object sender, IiStripChartXEvents_OnKeyUpEvent e);

	/// <summary>
	/// The sink that CreateSink connects to the control's IiStripChartXEvents source. Each call
	/// from the control is passed on to the wrapper's matching RaiseOnOn… method with the wrapper
	/// as sender.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	public class AxiStripChartXEventMulticaster : iStripChartXControl.IiStripChartXEvents
	{
		private AxiStripChartX parent;

		public AxiStripChartXEventMulticaster(AxiStripChartX parent)
		{
			this.parent = parent;
		}

		public virtual void OnModeChange()
		{
			System.EventArgs e = new System.EventArgs();
			this.parent.RaiseOnOnModeChange(this.parent, e);
		}

		public virtual void OnDataUpdate()
		{
			System.EventArgs e = new System.EventArgs();
			this.parent.RaiseOnOnDataUpdate(this.parent, e);
		}

		public virtual void OnCursorChange()
		{
			System.EventArgs e = new System.EventArgs();
			this.parent.RaiseOnOnCursorChange(this.parent, e);
		}

		public virtual void OnClick()
		{
			System.EventArgs e = new System.EventArgs();
			this.parent.RaiseOnOnClick(this.parent, e);
		}

		public virtual void OnDblClick()
		{
			System.EventArgs e = new System.EventArgs();
			this.parent.RaiseOnOnDblClick(this.parent, e);
		}

		public virtual void OnMouseDown(short button, short shift, int x, int y)
		{
			IiStripChartXEvents_OnMouseDownEvent e = new IiStripChartXEvents_OnMouseDownEvent(button, shift, x, y);
			this.parent.RaiseOnOnMouseDown(this.parent, e);
		}

		public virtual void OnMouseMove(short shift, int x, int y)
		{
			IiStripChartXEvents_OnMouseMoveEvent e = new IiStripChartXEvents_OnMouseMoveEvent(shift, x, y);
			this.parent.RaiseOnOnMouseMove(this.parent, e);
		}

		public virtual void OnMouseUp(short button, short shift, int x, int y)
		{
			IiStripChartXEvents_OnMouseUpEvent e = new IiStripChartXEvents_OnMouseUpEvent(button, shift, x, y);
			this.parent.RaiseOnOnMouseUp(this.parent, e);
		}

		public virtual void OnCursorIndexChange()
		{
			System.EventArgs e = new System.EventArgs();
			this.parent.RaiseOnOnCursorIndexChange(this.parent, e);
		}

		public virtual void OnXAxisMaxChange()
		{
			System.EventArgs e = new System.EventArgs();
			this.parent.RaiseOnOnXAxisMaxChange(this.parent, e);
		}

		public virtual void OnXAxisMinChange()
		{
			System.EventArgs e = new System.EventArgs();
			this.parent.RaiseOnOnXAxisMinChange(this.parent, e);
		}

		public virtual void OnYAxisMaxChange()
		{
			System.EventArgs e = new System.EventArgs();
			this.parent.RaiseOnOnYAxisMaxChange(this.parent, e);
		}

		public virtual void OnYAxisMinChange()
		{
			System.EventArgs e = new System.EventArgs();
			this.parent.RaiseOnOnYAxisMinChange(this.parent, e);
		}

		public virtual void OnKeyPress(ref short key)
		{
			// The handler's key, changed or not, goes back to the control through ref.
			IiStripChartXEvents_OnKeyPressEvent e = new IiStripChartXEvents_OnKeyPressEvent(key);
			this.parent.RaiseOnOnKeyPress(this.parent, e);
			key = e.key;
		}

		public virtual void OnKeyDown(ref short key, short shift)
		{
			IiStripChartXEvents_OnKeyDownEvent e = new IiStripChartXEvents_OnKeyDownEvent(key, shift);
			this.parent.RaiseOnOnKeyDown(this.parent, e);
			key = e.key;
		}

		public virtual void OnKeyUp(ref short key, short shift)
		{
			IiStripChartXEvents_OnKeyUpEvent e = new IiStripChartXEvents_OnKeyUpEvent(key, shift);
			this.parent.RaiseOnOnKeyUp(this.parent, e);
			key = e.key;
		}
	}
}

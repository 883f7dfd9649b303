// Stand-in for System.Windows.Forms.AxHost, compiled as source into the ActiveX wrapper's own
// assembly so the wrapper binds to it instead of the framework's class (warning CS0436). Mono's
// AxHost hosts nothing and there is no COM here, so this one creates, in place of the ActiveX
// control, the managed class of a loaded assembly whose [Guid] equals the wrapper's CLSID, and
// hosts it as a child control. Only the members the wrapper uses are declared.
#pragma warning disable 1591

using System.ComponentModel;
using System.Drawing;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace System.Windows.Forms
{
	/// <summary>
	/// The control is created when the host's handle is created: AttachInterfaces then CreateSink
	/// run right after it. DetachSink runs when the host is disposed, and AttachInterfaces runs once
	/// more with GetOcx giving null, so the wrapper drops the control as well.
	/// </summary>
	public abstract class AxHost : Control, ISupportInitialize
	{
		private readonly Guid clsid;
		private object ocx;

		protected AxHost(string clsid)
		{
			this.clsid = new Guid(clsid);
		}

		/// <summary>
		/// Kept only so the designer's assignment works; nothing reads it. The resource may be
		/// absent, and then the value is null.
		/// </summary>
		public State OcxState { get; set; }

		protected virtual object GetOcx()
		{
			return this.ocx;
		}

		protected virtual void AttachInterfaces()
		{
		}

		protected virtual void CreateSink()
		{
		}

		protected virtual void DetachSink()
		{
		}

		/// <summary>
		/// Nothing here shows an about box, so the delegate is not kept.
		/// </summary>
		protected void SetAboutBoxDelegate(AboutBoxDelegate d)
		{
		}

		public void BeginInit()
		{
		}

		public void EndInit()
		{
		}

		/// <summary>
		/// A recreated handle keeps the control already made. A control that is a Control fills the
		/// host, so it paints and gets the mouse itself.
		/// </summary>
		protected override void OnHandleCreated(EventArgs e)
		{
			base.OnHandleCreated(e);
			if (this.ocx != null) return;
			this.ocx = CreateOcx(this.clsid);
			Control control = this.ocx as Control;
			if (control != null)
			{
				control.Dock = DockStyle.Fill;
				this.Controls.Add(control);
			}
			this.AttachInterfaces();
			this.CreateSink();
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing && this.ocx != null)
			{
				this.DetachSink();
				this.ocx = null;
				this.AttachInterfaces();
			}
			base.Dispose(disposing);
		}

		/// <summary>
		/// Gives null when no loaded assembly has a class with this Guid; the wrapper's members then
		/// throw InvalidActiveXStateException.
		/// </summary>
		private static object CreateOcx(Guid clsid)
		{
			foreach (Assembly assembly in AppDomain.CurrentDomain.GetAssemblies())
			{
				Type[] types;
				try
				{
					types = assembly.GetTypes();
				}
				catch (ReflectionTypeLoadException ex)
				{
					types = ex.Types;
				}
				foreach (Type type in types)
				{
					if (type == null || !type.IsClass || type.IsAbstract) continue;
					GuidAttribute guid = (GuidAttribute)Attribute.GetCustomAttribute(type, typeof(GuidAttribute), false);
					if (guid != null && new Guid(guid.Value) == clsid) return Activator.CreateInstance(type);
				}
			}
			return null;
		}

		protected static Color GetColorFromOleColor(uint color)
		{
			return ColorTranslator.FromOle((int)color);
		}

		protected static uint GetOleColorFromColor(Color color)
		{
			return (uint)ColorTranslator.ToOle(color);
		}

		protected static object GetFontFromIFont(object font)
		{
			throw new NotSupportedException("Fonts of the ActiveX control are not supported.");
		}

		protected static object GetIFontFromFont(Font font)
		{
			throw new NotSupportedException("Fonts of the ActiveX control are not supported.");
		}

		protected static object GetPictureFromIPicture(object picture)
		{
			throw new NotSupportedException("Pictures of the ActiveX control are not supported.");
		}

		protected delegate void AboutBoxDelegate();

		public enum ActiveXInvokeKind
		{
			MethodInvoke,
			PropertyGet,
			PropertySet,
		}

		[AttributeUsage(AttributeTargets.Class, Inherited = false)]
		public sealed class ClsidAttribute : Attribute
		{
			private readonly string value;

			public ClsidAttribute(string clsid)
			{
				this.value = clsid;
			}

			public string Value
			{
				get { return this.value; }
			}
		}

		/// <summary>
		/// Thrown by the wrapper's members while it has no control: before the handle is created
		/// or after the host is disposed.
		/// </summary>
		public class InvalidActiveXStateException : Exception
		{
			public InvalidActiveXStateException(string name, ActiveXInvokeKind kind)
				: base(string.Format("{0} of '{1}' needs the ActiveX control, which does not exist at this point.", kind, name))
			{
			}
		}

		/// <summary>
		/// Connects a sink to the source's connection point for the event interface, and breaks
		/// that connection in Disconnect.
		/// </summary>
		public class ConnectionPointCookie
		{
			private IConnectionPoint connectionPoint;
			private int cookie;

			public ConnectionPointCookie(object source, object sink, Type eventInterface)
			{
				Guid iid = eventInterface.GUID;
				((IConnectionPointContainer)source).FindConnectionPoint(ref iid, out this.connectionPoint);
				this.connectionPoint.Advise(sink, out this.cookie);
			}

			public void Disconnect()
			{
				if (this.connectionPoint == null) return;
				this.connectionPoint.Unadvise(this.cookie);
				this.connectionPoint = null;
			}
		}

		[Serializable]
		public class State
		{
		}
	}
}

/*
 * Wraps an ActiveX video viewer so a Windows Forms form can host it. AxHost calls AttachInterfaces
 * to store the underlying COM object as VideoViewer.IViewerControl in ocx. Each public member then
 * forwards its arguments to that interface, and throws InvalidActiveXStateException while ocx is
 * still null. CreateSink joins a receiver object to the control's _IViewerControlEvents connection
 * point and keeps the returned cookie, which DetachSink later uses to disconnect.
 */
namespace AxVideoViewer
{
  using System;
  using System.Runtime.InteropServices;
  using System.Windows.Forms;


  /// <summary>
  ///  An Ocx control
  /// </summary>
  [System.ComponentModel.DesignTimeVisible(true)]
  [System.Windows.Forms.AxHost.ClsidAttribute("{5ffdfc21-ae40-4c7c-955c-415a1ace01c8}")]
  public class AxCViewerControl : System.Windows.Forms.AxHost
  {
    /// <summary>
    /// Creates a new AxCViewerControl instance
    /// </summary>
  #pragma warning disable 618

    public AxCViewerControl() : base("5ffdfc21-ae40-4c7c-955c-415a1ace01c8")
    {
    }
    #pragma warning restore 618

    /// <summary>
    /// Set only in AttachInterfaces. If that cast fails, the exception is caught and ocx stays
    /// null, so every member below throws instead of calling the control.
    /// </summary>
    private VideoViewer.IViewerControl ocx = null;
    /// <summary>
    /// Created in CreateSink alongside the cookie and given this wrapper as its parent.
    /// </summary>
    private AxCViewerControlEventMulticaster eventMulticaster = null;
    /// <summary>
    /// Stays null if CreateSink failed. Disconnect then throws in DetachSink, and that exception is
    /// caught there.
    /// </summary>
    private System.Windows.Forms.AxHost.ConnectionPointCookie cookie = null;

    /// <summary>
    /// Handle of Viewer
    /// </summary>
    [System.Runtime.InteropServices.DispIdAttribute(-515)]
    [System.Runtime.InteropServices.ComAliasNameAttribute("System.Int32")]
    [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
    [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
    [System.ComponentModel.Browsable(false)]
    public virtual int HWND
    {
      get
      {
        if ((ocx == null) )
        {
          // The exception carries the member name and the kind of access, property get here and
          // method invoke elsewhere, so the error shows which call came before the control was
          // attached.
          throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HWND", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
        }
        return ocx.HWND;
      }
    }

    public virtual void DisplayMode(byte mode)
    {
      if ((ocx == null) )
      {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      ocx.DisplayMode(mode);
    }

    public virtual void SendCGICommand(string str)
    {
      if ((ocx == null) )
      {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendCGICommand", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      ocx.SendCGICommand(str);
    }

    public virtual void SetIP(string str)
    {
      if ((ocx == null) )
      {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetIP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      ocx.SetIP(str);
    }

    public virtual void SendVideoCommand(string str)
    {
      if ((ocx == null) )
      {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendVideoCommand", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      ocx.SendVideoCommand(str);
    }

    /// <summary>
    /// The control can write its result back into the caller's variable through the ref argument.
    /// </summary>
    public virtual void GetDivision(ref int iDivision)
    {
      if ((ocx == null) )
      {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetDivision", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      ocx.GetDivision(ref iDivision);
    }

    public virtual void SetDivChannel(int channel, int iDivision, int index)
    {
      if ((ocx == null) )
      {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetDivChannel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      ocx.SetDivChannel(channel, iDivision, index);
    }

    /// <summary>
    /// Both values come back through ref arguments, so the caller must supply variables, not
    /// constants.
    /// </summary>
    public virtual void GetTime(ref int time, ref int mode)
    {
      if ((ocx == null) )
      {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      ocx.GetTime(ref time, ref mode);
    }

    /// <summary>
    /// Only a reference to one byte crosses to the control, which carries no length, so img_size is
    /// passed separately to tell the control how much data follows it.
    /// </summary>
    public virtual void PushImage(ref byte img, int img_size)
    {
      if ((ocx == null) )
      {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PushImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      ocx.PushImage(ref img, img_size);
    }

    /// <summary>
    /// No buffer size is passed, so the control alone decides how many bytes it writes starting at
    /// imageBuf.
    /// </summary>
    public virtual void GetImage(int ch, ref byte imageBuf)
    {
      if ((ocx == null) )
      {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      ocx.GetImage(ch, ref imageBuf);
    }

    /// <summary>
    /// Creates the connection point and connects the client's event
    /// handlers to the OCX's connection point
    /// </summary>
    protected override void CreateSink()
    {
      try
      {
        eventMulticaster = new AxCViewerControlEventMulticaster(this);
        // Needs ocx already set by AttachInterfaces. Any failure here is caught, leaving no events
        // connected and cookie possibly null.
        cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(VideoViewer._IViewerControlEvents));
      }
      catch (System.Exception )
      {
      }
    }

    /// <summary>
    /// Disconnects the connection point for the client's event handlers
    /// </summary>
    protected override void DetachSink()
    {
      try
      {
        // Releases the connection made in CreateSink, so the control stops calling into the
        // receiver.
        cookie.Disconnect();
      }
      catch (System.Exception )
      {
      }
    }

    /// <summary>
    /// Creates wrappers for the OCX's COM interface pointers
    /// </summary>
    protected override void AttachInterfaces()
    {
      try
      {
        // GetOcx returns the hosted COM object. If it does not implement IViewerControl, the cast
        // throws, the catch ignores it, and ocx remains null.
        ocx = ((VideoViewer.IViewerControl)(GetOcx()));
      }
      catch (System.Exception )
      {
      }
    }

  }

  /// <summary>
  /// This class handles the OCX's events
  /// </summary>
  [ClassInterfaceAttribute(ClassInterfaceType.None)]
  public class AxCViewerControlEventMulticaster : VideoViewer._IViewerControlEvents
  {
    /// <summary>
    /// The wrapper that created this receiver, passed in by CreateSink.
    /// </summary>
    private AxCViewerControl parent;

    /// <summary>
    /// Creates a new event handlers wrapper
    /// </summary>
    public AxCViewerControlEventMulticaster(AxCViewerControl parent)
    {
      this.parent = parent;
    }
  }
}

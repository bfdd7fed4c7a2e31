namespace VideoViewer {
    using System.Runtime.InteropServices;
    
    
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class _IViewerControlEvents_SinkHelper : _IViewerControlEvents {
        
        /// <summary>
        /// The cookie holds the value returned when this sink is attached to the control's
        /// connection point. Zero means it is not attached.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// The constructor is internal, so only this assembly creates sinks.
        /// </summary>
        internal _IViewerControlEvents_SinkHelper() {
            this.m_dwCookie = 0;
        }
    }
    
    /// <summary>
    /// This is a COM import. Creating the class activates the registered native control, and every
    /// member is an extern InternalCall routed through COM, so there are no managed bodies.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("5FFDFC21-AE40-4C7C-955C-415A1ACE01C8")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.ComSourceInterfacesAttribute("VideoViewer._IViewerControlEvents\0\0")]
    public class CViewerControlClass : CViewerControl, IViewerControl, _IViewerControlEvents_Event {
        
        [System.Runtime.InteropServices.DispIdAttribute(-515)]
        public virtual extern int HWND {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Each DispId matches the slot of the same-named member in IViewerControl. Both
        /// declarations must keep the same ids and signatures.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        public virtual extern void DisplayMode([System.Runtime.InteropServices.InAttribute()] byte mode);

        /// <summary>
        /// Strings are marshalled as BSTRs, so the native side receives a length-prefixed copy.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern void SendCGICommand([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string str);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern void SetIP([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string str);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern void SendVideoCommand([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string str);

        /// <summary>
        /// The current split-screen division comes back through the ref argument, not a return
        /// value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern void GetDivision([System.Runtime.InteropServices.In()] ref int iDivision);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern void SetDivChannel([System.Runtime.InteropServices.In()] int channel, [System.Runtime.InteropServices.In()] int iDivision, [System.Runtime.InteropServices.In()] int index);

        /// <summary>
        /// Both arguments are marked In but passed by ref. The native side fills time and mode, and
        /// the caller reads them after the call returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern void GetTime([System.Runtime.InteropServices.In()] ref int time, [System.Runtime.InteropServices.In()] ref int mode);

        /// <summary>
        /// img is passed by reference to its first byte, so callers pass the first element of a
        /// byte array. img_size tells the native side how many bytes to read, and it must not
        /// exceed the array length.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern void PushImage([System.Runtime.InteropServices.In()] ref byte img, [System.Runtime.InteropServices.In()] int img_size);

        /// <summary>
        /// ImageBuf is a reference to the first byte of a caller-owned buffer that the native side
        /// writes into. No size is passed, so the caller must allocate a buffer large enough for
        /// one frame of channel Ch.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern void GetImage([System.Runtime.InteropServices.In()] int Ch, [System.Runtime.InteropServices.In()] ref byte ImageBuf);
    }
    
    /// <summary>
    /// The interface is dual and dispatchable, so calls can bind through either the vtable
    /// or IDispatch. Method order here sets the vtable layout and must not be rearranged.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B68845A0-BF75-447E-884B-452D3AEC9C25")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IViewerControl {
        
        [System.Runtime.InteropServices.DispIdAttribute(-515)]
        int HWND {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void DisplayMode([System.Runtime.InteropServices.In()] byte mode);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void SendCGICommand([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string str);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void SetIP([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string str);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void SendVideoCommand([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string str);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        void GetDivision([System.Runtime.InteropServices.In()] ref int iDivision);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        void SetDivChannel([System.Runtime.InteropServices.In()] int channel, [System.Runtime.InteropServices.In()] int iDivision, [System.Runtime.InteropServices.In()] int index);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void GetTime([System.Runtime.InteropServices.In()] ref int time, [System.Runtime.InteropServices.In()] ref int mode);

        /// <summary>
        /// This carries the same by-reference buffer contract as the class member, with img_size
        /// bounding the read.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        void PushImage([System.Runtime.InteropServices.In()] ref byte img, [System.Runtime.InteropServices.In()] int img_size);

        /// <summary>
        /// The buffer must be sized by the caller before the call, as in the class member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        void GetImage([System.Runtime.InteropServices.In()] int Ch, [System.Runtime.InteropServices.In()] ref byte ImageBuf);
    }
    
    [System.Runtime.InteropServices.GuidAttribute("B68845A0-BF75-447E-884B-452D3AEC9C25")]
    [System.Runtime.InteropServices.CoClassAttribute(typeof(CViewerControlClass))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface CViewerControl : IViewerControl, _IViewerControlEvents_Event {
    }
    
    [System.Runtime.InteropServices.GuidAttribute("451381F2-028E-4713-A8BB-8003B349F235")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface _IViewerControlEvents {
    }
    
    [System.Runtime.InteropServices.ComEventInterfaceAttribute(typeof(_IViewerControlEvents), typeof(_IViewerControlEvents_EventProvider))]
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public interface _IViewerControlEvents_Event {
    }
}

namespace VideoViewer {
    
    //
    //Helper that connects to the event source of the viewer control.
    //
    internal sealed class _IViewerControlEvents_EventProvider : _IViewerControlEvents_Event, System.IDisposable {
        
        //
        //Connection point container of the server.
        //
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        //
        //The IConnectionPoint proxy for the event.
        //
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        
        private void Init() {
            // Interface ID of the event interface whose connection point is requested.
            System.Guid _IID2 = new System.Guid(new byte[] {242, 129, 19, 69, 142, 2, 19, 71, 168, 187, 128, 3, 179, 73, 242, 53});
            this.m_ConnectionPointContainer.FindConnectionPoint(ref _IID2, out this.m_ConnectionPoint);
            // Created only after the lookup succeeds, so the list stays null if
            // FindConnectionPoint throws.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        //
        //Initializes a new instance of the EventProvider class by using the specified container.
        //
        public _IViewerControlEvents_EventProvider(object container) {
            // The cast throws InvalidCastException if the container is not a connection point
            // container; no lookup happens until Init runs.
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
        }
        
        //
        //Releases all the resources used by the _IViewerControlEvents_EventProvider.
        //
        public void Dispose() {
            // Reflection invokes Finalize on this instance so finalizer cleanup runs now;
            // SuppressFinalize then stops the collector repeating it.
            typeof(object).GetMethod("Finalize", System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic).Invoke(this, null);
            System.GC.SuppressFinalize(this);
        }
    }
}

namespace AxPCCAXLib {
    
    
    /// <summary>
    ///Multicaster support for events originating
    ///on ActiveX controls.
    ///</summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxPCCAxEventMulticaster : PCCAXLib._DPCCAxEvents {
        
        private AxPCCAx parent;
        
        /// <summary>
        /// The parent is not checked; a null parent only shows up as a NullReferenceException when
        /// the control fires its first event.
        /// </summary>
        public AxPCCAxEventMulticaster(AxPCCAx parent) {
            this.parent = parent;
        }
        
        /// <summary>
        ///The runtime will call into this.
        ///</summary>
        public virtual void pcxCommEvent(int lEvent) {
            // The int from the control is handed on unchanged inside the event args.
            _DPCCAxEvents_pcxCommEventEvent e = new _DPCCAxEvents_pcxCommEventEvent(lEvent);
            // Passing the wrapper as sender lets form handlers see the hosting control, not this
            // sink object; the other callbacks do the same.
            this.parent.RaiseOnpcxCommEvent(this.parent, e);
        }
        
        /// <summary>
        ///The runtime will call into this.
        ///</summary>
        public virtual void pcxReceiveResponseEvent(int lResponse) {
            _DPCCAxEvents_pcxReceiveResponseEventEvent e = new _DPCCAxEvents_pcxReceiveResponseEventEvent(lResponse);
            this.parent.RaiseOnpcxReceiveResponseEvent(this.parent, e);
        }
        
        /// <summary>
        ///The runtime will call into this.
        ///</summary>
        public virtual void pcxReceiveBinaryReportEvent(int lBinaryReport) {
            _DPCCAxEvents_pcxReceiveBinaryReportEventEvent e = new _DPCCAxEvents_pcxReceiveBinaryReportEventEvent(lBinaryReport);
            this.parent.RaiseOnpcxReceiveBinaryReportEvent(this.parent, e);
        }
        
        /// <summary>
        ///The runtime will call into this.
        ///</summary>
        public virtual void pcxReceiveDataBCCEvent(int lResponse) {
            _DPCCAxEvents_pcxReceiveDataBCCEventEvent e = new _DPCCAxEvents_pcxReceiveDataBCCEventEvent(lResponse);
            this.parent.RaiseOnpcxReceiveDataBCCEvent(this.parent, e);
        }
        
        /// <summary>
        ///The runtime will call into this.
        ///</summary>
        public virtual void pcxReceiveDataHFEvent(int lResponse) {
            _DPCCAxEvents_pcxReceiveDataHFEventEvent e = new _DPCCAxEvents_pcxReceiveDataHFEventEvent(lResponse);
            this.parent.RaiseOnpcxReceiveDataHFEvent(this.parent, e);
        }
    }
}

/*
 * Defines five event-argument classes, each holding one public int that its constructor stores
 * unchanged, and five matching delegate types whose handlers receive a sender object and one of
 * these argument objects. No check is made on the value, so zero or negative ints pass through as
 * given.
 */
namespace AxPCCAXLib {
    public class _DPCCAxEvents_pcxCommEventEvent {
        /// <summary>
        /// The field is public and not readonly, so any code holding the argument object can
        /// overwrite it after construction.
        /// </summary>
        public int lEvent;
        
        public _DPCCAxEvents_pcxCommEventEvent(int lEvent) {
            this.lEvent = lEvent;
        }
    }
    
    public class _DPCCAxEvents_pcxReceiveResponseEventEvent {
        public int lResponse;

        public _DPCCAxEvents_pcxReceiveResponseEventEvent(int lResponse) {
            this.lResponse = lResponse;
        }
    }

    public class _DPCCAxEvents_pcxReceiveBinaryReportEventEvent {
        public int lBinaryReport;

        public _DPCCAxEvents_pcxReceiveBinaryReportEventEvent(int lBinaryReport) {
            this.lBinaryReport = lBinaryReport;
        }
    }

    public class _DPCCAxEvents_pcxReceiveDataBCCEventEvent {
        /// <summary>
        /// The field name matches the response-event class, but the type is distinct, so a handler
        /// for one event cannot be attached to the other.
        /// </summary>
        public int lResponse;

        public _DPCCAxEvents_pcxReceiveDataBCCEventEvent(int lResponse) {
            this.lResponse = lResponse;
        }
    }

    public class _DPCCAxEvents_pcxReceiveDataHFEventEvent {
        public int lResponse;

        public _DPCCAxEvents_pcxReceiveDataHFEventEvent(int lResponse) {
            this.lResponse = lResponse;
        }
    }

    /// <summary>
    /// The sender is typed as object, so handlers must cast it themselves.
    /// </summary>
    public delegate void _DPCCAxEvents_pcxCommEventEventHandler(object sender, _DPCCAxEvents_pcxCommEventEvent e);
    
    public delegate void _DPCCAxEvents_pcxReceiveResponseEventEventHandler(object sender, _DPCCAxEvents_pcxReceiveResponseEventEvent e);

    public delegate void _DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler(object sender, _DPCCAxEvents_pcxReceiveBinaryReportEventEvent e);

    public delegate void _DPCCAxEvents_pcxReceiveDataBCCEventEventHandler(object sender, _DPCCAxEvents_pcxReceiveDataBCCEventEvent e);

    public delegate void _DPCCAxEvents_pcxReceiveDataHFEventEventHandler(object sender, _DPCCAxEvents_pcxReceiveDataHFEventEvent e);
}

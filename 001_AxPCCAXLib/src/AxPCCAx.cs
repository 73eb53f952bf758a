/*
 * Wraps a COM ActiveX control, identified by one CLSID, as a Windows Forms control that forms and
 * designers can host. Each property and method checks that the control instance ocx is set, throws
 * AxHost.InvalidActiveXStateException if it is not, and otherwise forwards the call unchanged and
 * returns the control's own result. ocx is set in one of two ways. On AxHost's usual path,
 * AttachInterfaces casts the created object and CreateSink connects eventMulticaster to its
 * connection point; otherwise the fallback in CreateHandle creates a managed class with the same
 * CLSID and subscribes eventMulticaster to its events directly. Handlers added to the public
 * events are kept in private delegate fields and run by the internal RaiseOn methods, and no
 * forwarding member works until one of the two paths has set ocx.
 */
namespace AxPCCAXLib
{
    using System;
    using System.Windows.Forms;
    using System.ComponentModel;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// DefaultEvent names the event a designer wires by default, and DesignTimeVisible lets the
    /// control show in designers. ClsidAttribute carries the CLSID, which must stay equal to the
    /// string passed to the base constructor and to the one FindControlClass searches for.
    /// </summary>
    [DefaultEvent("pcxCommEvent")]
    [DesignTimeVisible(true)]
    [AxHost.ClsidAttribute("{8cd60d34-3e71-4cfc-a0d3-25f50b48073f}")]
    public class AxPCCAx : AxHost
    {
        /// <summary>
        /// The control's dispatch interface. It is null until AttachInterfaces or the CreateHandle
        /// fallback sets it, and every forwarding member checks it before use.
        /// </summary>
        private PCCAXLib._DPCCAx ocx;
        
        /// <summary>
        /// Receives the control's events. CreateSink creates it on the AxHost path and the
        /// CreateHandle fallback creates it otherwise, each time passing this instance as its
        /// owner.
        /// </summary>
        private AxPCCAxEventMulticaster eventMulticaster;
        
        /// <summary>
        /// Connection made by CreateSink and broken by DetachSink. It stays null on the
        /// CreateHandle fallback path, which subscribes to events without a connection point.
        /// </summary>
        private ConnectionPointCookie cookie;
        
        /// <summary>
        /// Handlers for pcxCommEvent. The event's accessors combine and remove them, and
        /// RaiseOnpcxCommEvent invokes them; the field is null while no handler is attached.
        /// </summary>
        private _DPCCAxEvents_pcxCommEventEventHandler _DPCCAxEvents_pcxCommEventEvent;
        
        /// <summary>
        /// This field and the three below hold the handlers of the other events in the same way.
        /// Each is paired with its own event accessor and RaiseOn method, so one event's handlers
        /// never affect another's.
        /// </summary>
        private _DPCCAxEvents_pcxReceiveResponseEventEventHandler _DPCCAxEvents_pcxReceiveResponseEventEvent;
        
        private _DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler _DPCCAxEvents_pcxReceiveBinaryReportEventEvent;
        
        private _DPCCAxEvents_pcxReceiveDataBCCEventEventHandler _DPCCAxEvents_pcxReceiveDataBCCEventEvent;
        
        private _DPCCAxEvents_pcxReceiveDataHFEventEventHandler _DPCCAxEvents_pcxReceiveDataHFEventEvent;
        
        /// <summary>
        /// Passes the CLSID to AxHost, which uses it to create the ActiveX control on the normal
        /// path. The string must match the ClsidAttribute value and the Guid in FindControlClass.
        /// </summary>
        public AxPCCAx() : 
                base("8cd60d34-3e71-4cfc-a0d3-25f50b48073f")
        {
        }
        
        /// <summary>
        /// Hidden keeps designers from writing this value into generated initialisation code, so it
        /// is only read and set at run time, and DispId(1) ties it to the control's dispatch
        /// member. As in every member below, both accessors throw InvalidActiveXStateException
        /// while ocx is still null; the exception is tagged with the member name and the kind of
        /// access.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(1)]
        public virtual string GetPortNames
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("GetPortNames", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Although GetPortNames is named like a method, it is a property. Reading it calls
                // the control's property getter and returns its string as is, with no parsing or
                // splitting here.
                return this.ocx.GetPortNames;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("GetPortNames", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The setter exists because the dispatch interface declares one. Whether the
                // control accepts a write is decided by the control, not by this wrapper.
                this.ocx.GetPortNames = value;
            }
        }
        
        /// <summary>
        /// PortNo is passed through as a plain int with no range check here, so any value,
        /// including zero or a negative one, reaches the control.
        /// </summary>
        [DispId(2)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual int PortNo
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PortNo", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PortNo;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PortNo", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PortNo = value;
            }
        }
        
        /// <summary>
        /// BaudRate is forwarded as an int without validation in the wrapper. Any limits on it are
        /// enforced, if at all, by the control.
        /// </summary>
        [DispId(3)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual int BaudRate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("BaudRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BaudRate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("BaudRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BaudRate = value;
            }
        }
        
        /// <summary>
        /// DataBit is a string rather than a number or enum at the dispatch level, as is Parity
        /// below. The accepted spellings are therefore whatever the control parses, and nothing is
        /// checked here.
        /// </summary>
        [DispId(4)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual string DataBit
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DataBit", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DataBit;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DataBit", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DataBit = value;
            }
        }
        
        [DispId(5)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual string Parity
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Parity", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Parity;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Parity", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Parity = value;
            }
        }
        
        /// <summary>
        /// DSRCheck and CTSCheck are plain flags that the wrapper neither caches nor combines. Each
        /// read asks the control again.
        /// </summary>
        [DispId(6)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual bool DSRCheck
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DSRCheck", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DSRCheck;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DSRCheck", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DSRCheck = value;
            }
        }
        
        [DispId(7)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual bool CTSCheck
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("CTSCheck", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CTSCheck;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("CTSCheck", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CTSCheck = value;
            }
        }
        
        /// <summary>
        /// TXBufferSize, and RXBufferSize below, are forwarded as ints. The wrapper keeps no copy,
        /// so a value set here takes effect only as the control applies it.
        /// </summary>
        [DispId(8)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual int TXBufferSize
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("TXBufferSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TXBufferSize;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("TXBufferSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TXBufferSize = value;
            }
        }
        
        [DispId(9)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual int RXBufferSize
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("RXBufferSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.RXBufferSize;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("RXBufferSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.RXBufferSize = value;
            }
        }
        
        /// <summary>
        /// ACKTimer, and ResponseTimer below, are ints in the control's own units, passed without
        /// any conversion.
        /// </summary>
        [DispId(10)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual int ACKTimer
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ACKTimer", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ACKTimer;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ACKTimer", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ACKTimer = value;
            }
        }
        
        [DispId(11)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual int ResponseTimer
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ResponseTimer", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ResponseTimer;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ResponseTimer", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ResponseTimer = value;
            }
        }
        
        /// <summary>
        /// GetCommStatus is another property named like a method. Each read fetches a fresh string
        /// from the control, and a write goes straight through.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(12)]
        public virtual string GetCommStatus
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("GetCommStatus", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.GetCommStatus;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("GetCommStatus", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.GetCommStatus = value;
            }
        }
        
        /// <summary>
        /// Claimed is a bool forwarded both ways without change, and this class keeps no copy of
        /// it.
        /// </summary>
        [DispId(13)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual bool Claimed
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Claimed", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Claimed;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Claimed", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Claimed = value;
            }
        }
        
        /// <summary>
        /// Version has a setter here because the dispatch interface has one. Any write is passed
        /// on, and the control decides what it does with it.
        /// </summary>
        [DispId(14)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual string Version
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Version", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Version;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Version", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Version = value;
            }
        }
        
        /// <summary>
        /// EventMask is an int sent to the control unchanged. This class does not filter events by
        /// it: no event accessor or RaiseOn method reads it.
        /// </summary>
        [DispId(15)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual int EventMask
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("EventMask", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.EventMask;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("EventMask", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.EventMask = value;
            }
        }
        
        /// <summary>
        /// SendData, and ReceiveData below, are strings moved across the COM boundary whole. The
        /// wrapper neither splits nor alters them.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(16)]
        public virtual string SendData
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("SendData", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SendData;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("SendData", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SendData = value;
            }
        }
        
        [DispId(17)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual string ReceiveData
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ReceiveData", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ReceiveData;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ReceiveData", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ReceiveData = value;
            }
        }
        
        /// <summary>
        /// ReceiveDataLen is read from the control separately from ReceiveData, and nothing in this
        /// class keeps the two in step.
        /// </summary>
        [DispId(18)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual int ReceiveDataLen
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ReceiveDataLen", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ReceiveDataLen;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ReceiveDataLen", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ReceiveDataLen = value;
            }
        }
        
        /// <summary>
        /// This property and the three PollCmd properties after it are plain string pass-throughs
        /// that keep no state in this class.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(19)]
        public virtual string PollCmdComSts
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PollCmdComSts", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PollCmdComSts;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PollCmdComSts", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PollCmdComSts = value;
            }
        }
        
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(20)]
        public virtual string PollCmdSen
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PollCmdSen", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PollCmdSen;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PollCmdSen", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PollCmdSen = value;
            }
        }
        
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(21)]
        public virtual string PollCmdErr
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PollCmdErr", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PollCmdErr;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PollCmdErr", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PollCmdErr = value;
            }
        }
        
        [DispId(22)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual string PollCmdResData
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PollCmdResData", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PollCmdResData;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PollCmdResData", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PollCmdResData = value;
            }
        }
        
        /// <summary>
        /// The HFReceive properties follow the same pattern. HFReceiveDataLen, further below, is an
        /// int read separately from HFReceiveData.
        /// </summary>
        [DispId(23)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual string HFReceiveReserve
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("HFReceiveReserve", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.HFReceiveReserve;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("HFReceiveReserve", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.HFReceiveReserve = value;
            }
        }
        
        [DispId(24)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual string HFReceiveResp
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("HFReceiveResp", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.HFReceiveResp;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("HFReceiveResp", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.HFReceiveResp = value;
            }
        }
        
        [DispId(25)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual string HFReceiveStat
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("HFReceiveStat", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.HFReceiveStat;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("HFReceiveStat", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.HFReceiveStat = value;
            }
        }
        
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(26)]
        public virtual string HFReceiveData
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("HFReceiveData", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.HFReceiveData;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("HFReceiveData", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.HFReceiveData = value;
            }
        }
        
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(27)]
        public virtual int HFReceiveDataLen
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("HFReceiveDataLen", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.HFReceiveDataLen;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("HFReceiveDataLen", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.HFReceiveDataLen = value;
            }
        }
        
        /// <summary>
        /// CancelFlag is only forwarded by this class, and no method here reads it. Any effect it
        /// has on calls in progress belongs to the control.
        /// </summary>
        [DispId(28)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual bool CancelFlag
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("CancelFlag", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CancelFlag;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("CancelFlag", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CancelFlag = value;
            }
        }
        
        /// <summary>
        /// DTRLineControl, RTSLineControl and BreakControl are bools forwarded one at a time.
        /// Setting several therefore makes one dispatch call each, in the order the caller writes
        /// them.
        /// </summary>
        [DispId(29)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual bool DTRLineControl
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DTRLineControl", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DTRLineControl;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DTRLineControl", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DTRLineControl = value;
            }
        }
        
        [DispId(30)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual bool RTSLineControl
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("RTSLineControl", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.RTSLineControl;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("RTSLineControl", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.RTSLineControl = value;
            }
        }
        
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(31)]
        public virtual bool BreakControl
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("BreakControl", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BreakControl;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("BreakControl", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BreakControl = value;
            }
        }
        
        /// <summary>
        /// PrinterDeviceName is a string passed straight to the control, with no lookup or check
        /// here.
        /// </summary>
        [DispId(32)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual string PrinterDeviceName
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PrinterDeviceName", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PrinterDeviceName;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PrinterDeviceName", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PrinterDeviceName = value;
            }
        }
        
        /// <summary>
        /// AutoHandshake is a bool forwarded unchanged in both directions.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(33)]
        public virtual bool AutoHandshake
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("AutoHandshake", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AutoHandshake;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("AutoHandshake", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AutoHandshake = value;
            }
        }
        
        /// <summary>
        /// SendDelayTime, and WriteFileTimeOut below, are ints in the control's own units, passed
        /// without conversion or bounds.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(34)]
        public virtual int SendDelayTime
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("SendDelayTime", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SendDelayTime;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("SendDelayTime", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SendDelayTime = value;
            }
        }
        
        [DispId(35)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual int WriteFileTimeOut
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WriteFileTimeOut", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WriteFileTimeOut;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WriteFileTimeOut", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WriteFileTimeOut = value;
            }
        }
        
        /// <summary>
        /// LogFlag is an int, not a bool, so values other than zero and one reach the control
        /// exactly as given.
        /// </summary>
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(36)]
        public virtual int LogFlag
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("LogFlag", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LogFlag;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("LogFlag", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.LogFlag = value;
            }
        }
        
        /// <summary>
        /// LogFileFolder is a string that the wrapper does not check for existence or form before
        /// forwarding it.
        /// </summary>
        [DispId(37)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        public virtual string LogFileFolder
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("LogFileFolder", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LogFileFolder;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("LogFileFolder", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.LogFileFolder = value;
            }
        }
        
        /// <summary>
        /// Adding a handler combines it into the private field with Delegate.Combine, so a handler
        /// added twice runs twice. Removing takes out its last occurrence and does nothing if it is
        /// absent. Once the last handler is removed the field becomes null, which is what
        /// RaiseOnpcxCommEvent tests for.
        /// </summary>
        public event _DPCCAxEvents_pcxCommEventEventHandler pcxCommEvent
        {
            add
            {
                this._DPCCAxEvents_pcxCommEventEvent = ((_DPCCAxEvents_pcxCommEventEventHandler)(System.Delegate.Combine(this._DPCCAxEvents_pcxCommEventEvent, value)));
            }
            remove
            {
                this._DPCCAxEvents_pcxCommEventEvent = ((_DPCCAxEvents_pcxCommEventEventHandler)(System.Delegate.Remove(this._DPCCAxEvents_pcxCommEventEvent, value)));
            }
        }
        
        /// <summary>
        /// Uses the same add and remove pattern as pcxCommEvent. The handlers live in their own
        /// field, so each event's list is independent.
        /// </summary>
        public event _DPCCAxEvents_pcxReceiveResponseEventEventHandler pcxReceiveResponseEvent
        {
            add
            {
                this._DPCCAxEvents_pcxReceiveResponseEventEvent = ((_DPCCAxEvents_pcxReceiveResponseEventEventHandler)(System.Delegate.Combine(this._DPCCAxEvents_pcxReceiveResponseEventEvent, value)));
            }
            remove
            {
                this._DPCCAxEvents_pcxReceiveResponseEventEvent = ((_DPCCAxEvents_pcxReceiveResponseEventEventHandler)(System.Delegate.Remove(this._DPCCAxEvents_pcxReceiveResponseEventEvent, value)));
            }
        }
        
        public event _DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler pcxReceiveBinaryReportEvent
        {
            add
            {
                this._DPCCAxEvents_pcxReceiveBinaryReportEventEvent = ((_DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler)(System.Delegate.Combine(this._DPCCAxEvents_pcxReceiveBinaryReportEventEvent, value)));
            }
            remove
            {
                this._DPCCAxEvents_pcxReceiveBinaryReportEventEvent = ((_DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler)(System.Delegate.Remove(this._DPCCAxEvents_pcxReceiveBinaryReportEventEvent, value)));
            }
        }
        
        public event _DPCCAxEvents_pcxReceiveDataBCCEventEventHandler pcxReceiveDataBCCEvent
        {
            add
            {
                this._DPCCAxEvents_pcxReceiveDataBCCEventEvent = ((_DPCCAxEvents_pcxReceiveDataBCCEventEventHandler)(System.Delegate.Combine(this._DPCCAxEvents_pcxReceiveDataBCCEventEvent, value)));
            }
            remove
            {
                this._DPCCAxEvents_pcxReceiveDataBCCEventEvent = ((_DPCCAxEvents_pcxReceiveDataBCCEventEventHandler)(System.Delegate.Remove(this._DPCCAxEvents_pcxReceiveDataBCCEventEvent, value)));
            }
        }
        
        /// <summary>
        /// None of the event accessors touch ocx. Handlers can therefore be added before the
        /// control exists and stay attached until they are removed.
        /// </summary>
        public event _DPCCAxEvents_pcxReceiveDataHFEventEventHandler pcxReceiveDataHFEvent
        {
            add
            {
                this._DPCCAxEvents_pcxReceiveDataHFEventEvent = ((_DPCCAxEvents_pcxReceiveDataHFEventEventHandler)(System.Delegate.Combine(this._DPCCAxEvents_pcxReceiveDataHFEventEvent, value)));
            }
            remove
            {
                this._DPCCAxEvents_pcxReceiveDataHFEventEvent = ((_DPCCAxEvents_pcxReceiveDataHFEventEventHandler)(System.Delegate.Remove(this._DPCCAxEvents_pcxReceiveDataHFEventEvent, value)));
            }
        }
        
        /// <summary>
        /// This and every method below share one pattern. If ocx is null they throw
        /// InvalidActiveXStateException with MethodInvoke; otherwise they make one call to the
        /// control and return its result unchanged. The int from pcxOpenPort is not interpreted
        /// here and the wrapper raises nothing for any returned value, so callers must check it
        /// themselves.
        /// </summary>
        public virtual int pcxOpenPort()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxOpenPort", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxOpenPort();
            return retVal;
        }
        
        /// <summary>
        /// Closing goes through the same null check, so calling it before ocx is set throws rather
        /// than doing nothing.
        /// </summary>
        public virtual int pcxClosePort()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxClosePort", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxClosePort();
            return retVal;
        }
        
        /// <summary>
        /// Both arguments reach the control unchanged; the wrapper does not validate iRecMode or
        /// lBusyTimeOut.
        /// </summary>
        public virtual int pcxSendCommandRR(int iRecMode, int lBusyTimeOut)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxSendCommandRR", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxSendCommandRR(iRecMode, lBusyTimeOut);
            return retVal;
        }
        
        /// <summary>
        /// Takes no arguments, so any input it acts on comes from state the control already holds.
        /// </summary>
        public virtual int pcxSendCommand()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxSendCommand", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxSendCommand();
            return retVal;
        }
        
        /// <summary>
        /// iRecMode and lBusyTimeOut are forwarded in this order and returned from as a single
        /// call. Any waiting happens inside the control, not in this wrapper.
        /// </summary>
        public virtual int pcxReceiveResponse(int iRecMode, int lBusyTimeOut)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxReceiveResponse", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxReceiveResponse(iRecMode, lBusyTimeOut);
            return retVal;
        }
        
        /// <summary>
        /// lRetryCount is passed as is, and this wrapper makes exactly one call. Any retrying
        /// happens inside the control.
        /// </summary>
        public virtual int pcxSendDataBCCRR(int lResponseMode, int lRetryCount)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxSendDataBCCRR", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxSendDataBCCRR(lResponseMode, lRetryCount);
            return retVal;
        }
        
        /// <summary>
        /// The three int arguments are forwarded positionally, so their order here must match the
        /// dispatch signature of the control's method.
        /// </summary>
        public virtual int pcxSendData(int lACKCheck, int lRetryCount, int lStxEtxBcc)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxSendData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxSendData(lACKCheck, lRetryCount, lStxEtxBcc);
            return retVal;
        }
        
        /// <summary>
        /// lResponseMode, lACKResponse and lStxEtxBcc go through unchanged, and the int result is
        /// returned without inspection.
        /// </summary>
        public virtual int pcxReceiveData(int lResponseMode, int lACKResponse, int lStxEtxBcc)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxReceiveData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxReceiveData(lResponseMode, lACKResponse, lStxEtxBcc);
            return retVal;
        }
        
        /// <summary>
        /// Forwards both ints unchanged and returns the control's int. Data the control receives is
        /// exposed through the HFReceive properties, not through this return value.
        /// </summary>
        public virtual int pcxReceiveDataHF(int lResponseMode, int lACKJudge)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxReceiveDataHF", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxReceiveDataHF(lResponseMode, lACKJudge);
            return retVal;
        }
        
        /// <summary>
        /// lTxRxFlag is forwarded as is, and the meaning of its values is defined by the control.
        /// </summary>
        public virtual int pcxComBufferClear(int lTxRxFlag)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxComBufferClear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxComBufferClear(lTxRxFlag);
            return retVal;
        }
        
        /// <summary>
        /// lResponseMode and lRetryCount are forwarded unchanged, with the same single-call pattern
        /// as the other methods.
        /// </summary>
        public virtual int pcxSendBinaryCommandRR(int lResponseMode, int lRetryCount)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxSendBinaryCommandRR", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxSendBinaryCommandRR(lResponseMode, lRetryCount);
            return retVal;
        }
        
        /// <summary>
        /// Takes only lRetryCount, which is forwarded untouched; the result is the control's int.
        /// </summary>
        public virtual int pcxSendBinaryCommand(int lRetryCount)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxSendBinaryCommand", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxSendBinaryCommand(lRetryCount);
            return retVal;
        }
        
        /// <summary>
        /// Forwards both ints and returns the control's result without interpreting it.
        /// </summary>
        public virtual int pcxReceiveBinaryReport(int lResponseMode, int lRetryCount)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxReceiveBinaryReport", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxReceiveBinaryReport(lResponseMode, lRetryCount);
            return retVal;
        }
        
        /// <summary>
        /// Takes no arguments and returns the control's int as is.
        /// </summary>
        public virtual int pcxSendBinaryData()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxSendBinaryData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxSendBinaryData();
            return retVal;
        }
        
        /// <summary>
        /// Takes no arguments and returns the control's int as is. Any data received stays in the
        /// control's state.
        /// </summary>
        public virtual int pcxReceiveBinaryData()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxReceiveBinaryData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxReceiveBinaryData();
            return retVal;
        }
        
        /// <summary>
        /// A single forwarded call with no arguments; the int result is passed back unexamined.
        /// </summary>
        public virtual int pcxPrintJobClear()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxPrintJobClear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxPrintJobClear();
            return retVal;
        }
        
        /// <summary>
        /// lResponseMode and lACKJudge are forwarded unchanged to the control's method of the same
        /// name.
        /// </summary>
        public virtual int pcxSendDataHFRR(int lResponseMode, int lACKJudge)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxSendDataHFRR", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.pcxSendDataHFRR(lResponseMode, lACKJudge);
            return retVal;
        }
        
        /// <summary>
        /// Returns nothing, so a caller sees a failure only as an exception: either from the
        /// null-ocx check or a COMException from the dispatch call.
        /// </summary>
        public virtual void pcxResPropertyClear()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxResPropertyClear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.pcxResPropertyClear();
        }
        
        /// <summary>
        /// The conversion itself is done by the control. lConvMode and csQConvStr are passed
        /// unchanged, and the returned string is handed back as is.
        /// </summary>
        public virtual string pcxCharAscHConv(int lConvMode, string csQConvStr)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxCharAscHConv", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.pcxCharAscHConv(lConvMode, csQConvStr);
            return retVal;
        }
        
        /// <summary>
        /// The wrapper does no calculation of its own. It returns whatever string the control
        /// produces for csQSumStr.
        /// </summary>
        public virtual string pcxDataSumCalc(string csQSumStr)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxDataSumCalc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.pcxDataSumCalc(csQSumStr);
            return retVal;
        }
        
        /// <summary>
        /// Forwards lJConvMode and csQJConvStr and returns the control's string without altering
        /// it.
        /// </summary>
        public virtual string pcxJISconvSJIS(int lJConvMode, string csQJConvStr)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("pcxJISconvSJIS", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.pcxJISconvSJIS(lJConvMode, csQJConvStr);
            return retVal;
        }
        
        /// <summary>
        /// Off Windows AxHost hosts no ActiveX and throws NotSupportedException here. The class
        /// that carries the control's CLSID, among the assemblies in the program's folder, then
        /// becomes ocx, its events are joined to eventMulticaster as CreateSink joins them through
        /// the connection point, and the control needs no window of its own.
        /// </summary>
        protected override void CreateHandle()
        {
            try
            {
                // On the normal path, AxHost creates the control from the CLSID given to the
                // constructor and calls AttachInterfaces and CreateSink, which set ocx and connect
                // events.
                base.CreateHandle();
            }
            catch (System.NotSupportedException)
            {
                // Guard for a later handle re-creation that fails the same way: it keeps the
                // instance from the first fallback rather than making a second one and subscribing
                // a new sink again.
                if ((this.ocx == null))
                {
                    // FindControlClass throws NotSupportedException when no class matches. Because
                    // it is thrown inside this catch block, it leaves CreateHandle.
                    // Activator.CreateInstance needs a public parameterless constructor, and the
                    // cast throws InvalidCastException if the class does not implement _DPCCAx.
                    this.ocx = ((PCCAXLib._DPCCAx)(System.Activator.CreateInstance(FindControlClass())));
                    // The sink is created before subscribing so each handler below has an instance
                    // to bind to. No ConnectionPointCookie is made on this path, so cookie stays
                    // null.
                    this.eventMulticaster = new AxPCCAxEventMulticaster(this);
                    // On this path, events come from the managed class through its
                    // _DPCCAxEvents_Event interface rather than a COM connection point. This cast
                    // also throws InvalidCastException if the class lacks that interface.
                    PCCAXLib._DPCCAxEvents_Event events = ((PCCAXLib._DPCCAxEvents_Event)(this.ocx));
                    // Each of the five events is wired to the sink member of the same name, one
                    // line per event. An event without a line here would never reach its handlers
                    // on this path.
                    events.pcxCommEvent += this.eventMulticaster.pcxCommEvent;
                    events.pcxReceiveResponseEvent += this.eventMulticaster.pcxReceiveResponseEvent;
                    events.pcxReceiveBinaryReportEvent += this.eventMulticaster.pcxReceiveBinaryReportEvent;
                    events.pcxReceiveDataBCCEvent += this.eventMulticaster.pcxReceiveDataBCCEvent;
                    events.pcxReceiveDataHFEvent += this.eventMulticaster.pcxReceiveDataHFEvent;
                }
            }
        }
        
        private static System.Type FindControlClass()
        {
            // Must equal the CLSID in the class attribute and the constructor, because a type is
            // chosen only when its GUID equals this value.
            System.Guid clsid = new System.Guid("8cd60d34-3e71-4cfc-a0d3-25f50b48073f");
            // The simple name of the assembly that defines _DPCCAx. Only assemblies that reference
            // it have their types examined, which skips unrelated DLLs before listing their types.
            string interop = typeof(PCCAXLib._DPCCAx).Assembly.GetName().Name;
            // Only the top level of the application's base folder is searched. Directory.GetFiles
            // gives no guaranteed order, so if two assemblies carry a matching class, which one is
            // returned is not fixed.
            foreach (string file in System.IO.Directory.GetFiles(System.AppDomain.CurrentDomain.BaseDirectory, "*.dll"))
            {
                System.Reflection.Assembly assembly;
                try
                {
                    // Assembly.LoadFrom keeps each scanned assembly loaded for the rest of the
                    // process, whether or not it matches.
                    assembly = System.Reflection.Assembly.LoadFrom(file);
                }
                catch (System.BadImageFormatException)
                {
                    // BadImageFormatException marks a file that is not a loadable managed
                    // assembly, such as a native DLL, and that file is skipped. Other load errors
                    // are not caught and leave this method.
                    continue;
                }
                // Compares simple names only, so an assembly referencing any version of the
                // interop assembly qualifies.
                if (System.Array.Exists(assembly.GetReferencedAssemblies(), name => name.Name == interop))
                {
                    // GetExportedTypes lists public types only, so a non-public class with the
                    // CLSID is never found.
                    foreach (System.Type type in assembly.GetExportedTypes())
                    {
                        // IsImport excludes COM import types, such as the interop class for this
                        // same CLSID, so only a managed implementation can match. For example, a
                        // public class in a qualifying assembly marked with a Guid attribute of
                        // this value is returned at once.
                        if (type.IsClass && !type.IsImport && type.GUID == clsid)
                        {
                            return type;
                        }
                    }
                }
            }
            // Reached when no file yields a match, including when the folder holds no DLLs.
            // CreateHandle lets this exception propagate to its caller.
            throw new System.NotSupportedException();
        }
        
        protected override void CreateSink()
        {
            try
            {
                // A new sink is created each time AxHost asks for one, replacing any sink object
                // held here before.
                this.eventMulticaster = new AxPCCAxEventMulticaster(this);
                // Advises the sink on the control's connection point for the _DPCCAxEvents source
                // interface; DetachSink later disconnects the returned cookie. Any failure is
                // caught and ignored: properties and methods still work, but no events are
                // delivered.
                this.cookie = new ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(PCCAXLib._DPCCAxEvents));
            }
            catch (System.Exception)
            {
            }
        }
        
        protected override void DetachSink()
        {
            try
            {
                // Any exception is caught and ignored so teardown continues. That includes a null
                // cookie when the fallback path never created one, or a failed disconnect.
                this.cookie.Disconnect();
            }
            catch (System.Exception)
            {
            }
        }
        
        protected override void AttachInterfaces()
        {
            try
            {
                // GetOcx returns the object AxHost created. If the cast to _DPCCAx fails, the
                // exception is ignored and ocx stays null, so every property and method then
                // throws InvalidActiveXStateException.
                this.ocx = ((PCCAXLib._DPCCAx)(this.GetOcx()));
            }
            catch (System.Exception)
            {
            }
        }
        
        /// <summary>
        /// Invokes every handler added through pcxCommEvent, in the order added, passing sender and
        /// e unchanged; with none added it does nothing. If a handler throws, later handlers do not
        /// run and the exception reaches the caller.
        /// </summary>
        internal void RaiseOnpcxCommEvent(object sender, AxPCCAXLib._DPCCAxEvents_pcxCommEventEvent e)
        {
            if ((this._DPCCAxEvents_pcxCommEventEvent != null))
            {
                this._DPCCAxEvents_pcxCommEventEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Runs the pcxReceiveResponseEvent handlers in the order they were added; with no handlers
        /// the null check makes it a no-op.
        /// </summary>
        internal void RaiseOnpcxReceiveResponseEvent(object sender, AxPCCAXLib._DPCCAxEvents_pcxReceiveResponseEventEvent e)
        {
            if ((this._DPCCAxEvents_pcxReceiveResponseEventEvent != null))
            {
                this._DPCCAxEvents_pcxReceiveResponseEventEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Runs the pcxReceiveBinaryReportEvent handlers with the given sender and arguments; with
        /// no handlers it does nothing.
        /// </summary>
        internal void RaiseOnpcxReceiveBinaryReportEvent(object sender, AxPCCAXLib._DPCCAxEvents_pcxReceiveBinaryReportEventEvent e)
        {
            if ((this._DPCCAxEvents_pcxReceiveBinaryReportEventEvent != null))
            {
                this._DPCCAxEvents_pcxReceiveBinaryReportEventEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Runs the pcxReceiveDataBCCEvent handlers in the order added. An exception from one
        /// handler stops the rest and propagates to the caller.
        /// </summary>
        internal void RaiseOnpcxReceiveDataBCCEvent(object sender, AxPCCAXLib._DPCCAxEvents_pcxReceiveDataBCCEventEvent e)
        {
            if ((this._DPCCAxEvents_pcxReceiveDataBCCEventEvent != null))
            {
                this._DPCCAxEvents_pcxReceiveDataBCCEventEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Runs the pcxReceiveDataHFEvent handlers with the given sender and arguments; with no
        /// handlers the null check makes it a no-op.
        /// </summary>
        internal void RaiseOnpcxReceiveDataHFEvent(object sender, AxPCCAXLib._DPCCAxEvents_pcxReceiveDataHFEventEvent e)
        {
            if ((this._DPCCAxEvents_pcxReceiveDataHFEventEvent != null))
            {
                this._DPCCAxEvents_pcxReceiveDataHFEventEvent(sender, e);
            }
        }
    }
}

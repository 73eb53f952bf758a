/*
 * Declares the .NET side of a COM control that is reached through IDispatch. PCCAxClass is a
 * ComImport class whose extern properties and methods the runtime forwards to the control by
 * DispId, and _DPCCAx lists the same members under the same DispIds. Events run the other way: the
 * control calls _DPCCAxEvents by DispId, _DPCCAxEvents_SinkHelper implements that interface and
 * passes each call to the delegate it holds for it, and _DPCCAxEvents_Event lets .NET code
 * subscribe with += and -=. PCCAx joins the two halves in one interface whose CoClass is
 * PCCAxClass, so writing new PCCAx() creates the control. Warning 1591, missing XML documentation
 * on public members, is off for the whole namespace and is restored after it.
 */
#pragma warning disable 1591

namespace PCCAXLib
{
    /// <summary>
    /// ComVisible(false) keeps this delegate type out of what COM sees. It serves only as the .NET
    /// handler type for pcxCommEvent, and its one int matches the single argument that the control
    /// passes with DispId 1 of _DPCCAxEvents.
    /// </summary>
    [global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _DPCCAxEvents_pcxCommEventEventHandler(int lEvent);
    /// <summary>
    /// Handler type for pcxReceiveBinaryReportEvent, which is DispId 3 on the source interface. The
    /// sink helper hands lBinaryReport over unchanged, so whatever meaning the value has is set by
    /// the control.
    /// </summary>
    [global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler(int lBinaryReport);
    /// <summary>
    /// Handler type for pcxReceiveDataBCCEvent, DispId 4. It has the same shape as the HF handler
    /// below, yet the two are distinct delegate types. An instance of one cannot be assigned to an
    /// event typed with the other, although a method group converts to either.
    /// </summary>
    [global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _DPCCAxEvents_pcxReceiveDataBCCEventEventHandler(int lResponse);
    /// <summary>
    /// Handler type for pcxReceiveDataHFEvent, DispId 5. Like the other handlers it returns void,
    /// so a handler cannot send a value back to the control through this call.
    /// </summary>
    [global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _DPCCAxEvents_pcxReceiveDataHFEventEventHandler(int lResponse);
    /// <summary>
    /// ComImport with this GUID means that creating the class asks COM for that class id instead of
    /// running managed code. Every member below is extern, so none of its logic runs in .NET.
    /// ComSourceInterfaces names _DPCCAxEvents as the event source; the string ends in two NULs
    /// because the attribute takes a NUL-separated list. ClassInterfaceType.None stops the runtime
    /// from generating a class interface, so callers reach the members through PCCAx, _DPCCAx or
    /// _DPCCAxEvents_Event.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute]
    [global::System.Runtime.InteropServices.GuidAttribute("8CD60D34-3E71-4CFC-A0D3-25F50B48073F")]
    [global::System.Runtime.InteropServices.ComSourceInterfaces("PCCAXLib._DPCCAxEvents\0\0")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(34)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class PCCAxClass :
        PCCAx,
        _DPCCAx,
        _DPCCAxEvents_Event
    {
        /// <summary>
        /// The accessors are extern with InternalCall, so getting or setting GetPortNames runs no
        /// managed code; the runtime turns it into a dispatch call with DispId 1. That number, not
        /// the name, picks the member on the control. It must therefore match _DPCCAx.GetPortNames
        /// and the control's own table, and a mismatch would read or write some other property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1)]
        public virtual extern string GetPortNames { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// PortNo is passed as a plain 32-bit int. Nothing on this side checks its range, so a
        /// value such as 0 or -1 reaches the control exactly as written.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern int PortNo { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// BaudRate is also a raw int. A value of 9600, for example, reaches the control as 9600,
        /// with no conversion or validation in this class.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern int BaudRate { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// DataBit is a string, not a number like BaudRate. The runtime passes the caller's text as
        /// a BSTR, so the accepted spellings are whatever the control parses.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern string DataBit { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern string Parity { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// Over IDispatch a bool travels as a VARIANT_BOOL. True and false therefore reach the
        /// control as COM boolean values, not as .NET bytes.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern bool DSRCheck { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern bool CTSCheck { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// This class keeps no copy of any property. Each get asks the control again, so reading
        /// TXBufferSize twice makes two calls and may return two different values.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern int TXBufferSize { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern int RXBufferSize { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// ACKTimer and ResponseTimer are separate ints. This interop layer attaches no unit to
        /// either, so a caller must follow the control's convention for both.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern int ACKTimer { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern int ResponseTimer { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(12)]
        public virtual extern string GetCommStatus { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(13)]
        public virtual extern bool Claimed { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(14)]
        public virtual extern string Version { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(15)]
        public virtual extern int EventMask { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// pcxSendCommand, pcxSendBinaryData and pcxReceiveBinaryData take no arguments. Anything
        /// they work on must already be state held by the control, and string properties such as
        /// this one are how a caller can place text there.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(16)]
        public virtual extern string SendData { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// The received text and its int length in ReceiveDataLen are two separate properties.
        /// Reading both takes two dispatch calls one after the other.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(17)]
        public virtual extern string ReceiveData { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(18)]
        public virtual extern int ReceiveDataLen { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// PollCmdComSts, PollCmdSen, PollCmdErr and PollCmdResData (DispIds 19 to 22) are four
        /// separate strings. Each read is its own call to the control, so reading all four takes
        /// four round trips.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(19)]
        public virtual extern string PollCmdComSts { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(20)]
        public virtual extern string PollCmdSen { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(21)]
        public virtual extern string PollCmdErr { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(22)]
        public virtual extern string PollCmdResData { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// The HFReceive group (DispIds 23 to 27) has the same layout as the PollCmd group: four
        /// strings, then an int length in HFReceiveDataLen.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(23)]
        public virtual extern string HFReceiveReserve { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(24)]
        public virtual extern string HFReceiveResp { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(25)]
        public virtual extern string HFReceiveStat { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(26)]
        public virtual extern string HFReceiveData { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(27)]
        public virtual extern int HFReceiveDataLen { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// CancelFlag can be written by the caller. Because it is a property and not a method,
        /// setting it is one dispatch call that returns once the control's Invoke returns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(28)]
        public virtual extern bool CancelFlag { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// DTRLineControl, RTSLineControl and BreakControl (DispIds 29 to 31) are three independent
        /// bools. Setting one does not send the other two.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(29)]
        public virtual extern bool DTRLineControl { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(30)]
        public virtual extern bool RTSLineControl { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(31)]
        public virtual extern bool BreakControl { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(32)]
        public virtual extern string PrinterDeviceName { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(33)]
        public virtual extern bool AutoHandshake { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(34)]
        public virtual extern int SendDelayTime { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(35)]
        public virtual extern int WriteFileTimeOut { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// LogFlag is an int, while LogFileFolder below is a string. The two are set by separate
        /// calls and are not linked in this class.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(36)]
        public virtual extern int LogFlag { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(37)]
        public virtual extern string LogFileFolder { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// These events are extern. Because the class implements _DPCCAxEvents_Event, the runtime
        /// handles += and -= for them through the provider named on that interface, and no managed
        /// add or remove body exists here.
        /// </summary>
        public virtual extern event _DPCCAxEvents_pcxCommEventEventHandler pcxCommEvent;
        /// <summary>
        /// The names of the five events match the five methods of _DPCCAxEvents one to one, and so
        /// do their int parameters.
        /// </summary>
        public virtual extern event _DPCCAxEvents_pcxReceiveResponseEventEventHandler pcxReceiveResponseEvent;
        public virtual extern event _DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler pcxReceiveBinaryReportEvent;
        public virtual extern event _DPCCAxEvents_pcxReceiveDataBCCEventEventHandler pcxReceiveDataBCCEvent;
        public virtual extern event _DPCCAxEvents_pcxReceiveDataHFEventEventHandler pcxReceiveDataHFEvent;
        /// <summary>
        /// PreserveSig with an I4 return makes the control's 32-bit result the method's value.
        /// Nothing in this declaration turns a nonzero result into an exception, so callers must
        /// test the int themselves. With no arguments, the port it opens can only come from state
        /// the control already holds.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(38)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxOpenPort();
        /// <summary>
        /// pcxClosePort has the same contract as pcxOpenPort: no arguments and an int result for
        /// the caller to check. The class keeps no record of whether a port is open, so calling it
        /// twice reaches the control twice.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(39)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxClosePort();
        /// <summary>
        /// Both ints are passed by value, and nothing here checks which modes exist or what timeout
        /// range is allowed. There are no out or ref parameters, so anything the call produces
        /// beyond its int result must be read afterwards from properties or delivered through the
        /// events.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(40)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxSendCommandRR(int iRecMode, int lBusyTimeOut);
        /// <summary>
        /// pcxSendCommand takes nothing, so what it acts on is whatever the control already holds.
        /// Its DispId 41 follows the 40 of pcxSendCommandRR, and swapping the two numbers would
        /// swap which method runs.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(41)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxSendCommand();
        /// <summary>
        /// pcxReceiveResponse has the same parameter list as pcxSendCommandRR. The call is
        /// synchronous, so if the control waits, the calling thread is held until the dispatch call
        /// returns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(42)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxReceiveResponse(int iRecMode, int lBusyTimeOut);
        /// <summary>
        /// lRetryCount is passed unchanged. A count of zero or a negative count reaches the control
        /// as written, because nothing here clamps it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(43)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxSendDataBCCRR(int lResponseMode, int lRetryCount);
        /// <summary>
        /// The three ints go in a fixed order. All three are int, so swapping lACKCheck and
        /// lStxEtxBcc at a call site still compiles but silently changes the request.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(44)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxSendData(int lACKCheck, int lRetryCount, int lStxEtxBcc);
        /// <summary>
        /// pcxReceiveData takes the same trailing lStxEtxBcc argument as pcxSendData. This class
        /// does not remember that value between calls, so a send and a matching receive each need
        /// it passed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(45)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxReceiveData(int lResponseMode, int lACKResponse, int lStxEtxBcc);
        /// <summary>
        /// pcxReceiveDataHF has the same two-int parameter list as pcxSendDataHFRR (DispId 54). Its
        /// only output is the int result, so received content must be read through properties or
        /// events.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(46)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxReceiveDataHF(int lResponseMode, int lACKJudge);
        /// <summary>
        /// The one int picks what the control clears. The value is passed unchecked, and the result
        /// reports only what the control chooses to report.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(47)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxComBufferClear(int lTxRxFlag);
        /// <summary>
        /// pcxSendBinaryCommandRR takes the same (lResponseMode, lRetryCount) pair as
        /// pcxSendDataBCCRR and pcxReceiveBinaryReport. Each call passes its own values, and
        /// nothing is shared between the three.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(48)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxSendBinaryCommandRR(int lResponseMode, int lRetryCount);
        /// <summary>
        /// pcxSendBinaryCommand takes only the retry count. Anything else it needs must already be
        /// held by the control.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(49)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxSendBinaryCommand(int lRetryCount);
        /// <summary>
        /// This method is DispId 50 on _DPCCAx, while the event pcxReceiveBinaryReportEvent is
        /// DispId 3 on _DPCCAxEvents. The two interfaces number their members separately, so equal
        /// numbers on them do not clash.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(50)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxReceiveBinaryReport(int lResponseMode, int lRetryCount);
        /// <summary>
        /// pcxSendBinaryData and pcxReceiveBinaryData below take no arguments and return only an
        /// int. Any data they move is exchanged through the control's properties or events, not
        /// through this signature.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(51)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxSendBinaryData();
        [global::System.Runtime.InteropServices.DispIdAttribute(52)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxReceiveBinaryData();
        /// <summary>
        /// pcxPrintJobClear has no arguments and returns an int that the caller checks like the
        /// others. This class does not track whether any print job exists.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(53)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxPrintJobClear();
        /// <summary>
        /// pcxSendDataHFRR takes the same two ints as pcxReceiveDataHF. Each is passed as written,
        /// with no defaults filled in here.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(54)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        public virtual extern int pcxSendDataHFRR(int lResponseMode, int lACKJudge);
        /// <summary>
        /// This is the only method that returns void. No PreserveSig result comes back, so its
        /// declaration gives the caller no status to check.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(55)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        public virtual extern void pcxResPropertyClear();
        /// <summary>
        /// lConvMode is passed unchecked. The runtime marshals csQConvStr to a BSTR for the call
        /// and turns the returned BSTR into a new .NET string, so the caller's string is not
        /// changed in place.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(56)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string pcxCharAscHConv(
            int lConvMode,
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string csQConvStr);
        /// <summary>
        /// pcxDataSumCalc returns its result as text, not as a number. A caller that needs a
        /// numeric value has to parse the returned string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(57)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string pcxDataSumCalc([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string csQSumStr);
        /// <summary>
        /// pcxJISconvSJIS follows the same pattern as pcxCharAscHConv: an int mode passed as is,
        /// and a string that goes in and comes back as a new string through BSTR marshalling.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(58)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string pcxJISconvSJIS(
            int lJConvMode,
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string csQJConvStr);
    }
    /// <summary>
    /// This is the dispatch interface the control implements. InterfaceIsIDispatch means every call
    /// goes through IDispatch::Invoke with the DispId, so reordering members has no effect, but
    /// changing a number sends calls to a different member on the control. PCCAxClass repeats the
    /// same 58 numbers, and the two lists must stay in step.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute]
    [global::System.Runtime.InteropServices.InterfaceTypeAttribute(global::System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4112)))]
    [global::System.Runtime.InteropServices.GuidAttribute("B5373058-A8BA-4D7B-88EB-7F0127B7A4EC")]
    public interface _DPCCAx
    {
        /// <summary>
        /// The properties carry the same DispIds, 1 to 37, as on PCCAxClass. Code holding only a
        /// _DPCCAx reference, for example one cast from a PCCAx, reaches the same members on the
        /// control.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1)]
        string GetPortNames { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        int PortNo { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        int BaudRate { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(4)]
        string DataBit { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        string Parity { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(6)]
        bool DSRCheck { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(7)]
        bool CTSCheck { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(8)]
        int TXBufferSize { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(9)]
        int RXBufferSize { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(10)]
        int ACKTimer { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(11)]
        int ResponseTimer { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(12)]
        string GetCommStatus { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(13)]
        bool Claimed { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(14)]
        string Version { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(15)]
        int EventMask { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(16)]
        string SendData { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(17)]
        string ReceiveData { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(18)]
        int ReceiveDataLen { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(19)]
        string PollCmdComSts { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(20)]
        string PollCmdSen { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(21)]
        string PollCmdErr { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(22)]
        string PollCmdResData { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(23)]
        string HFReceiveReserve { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(24)]
        string HFReceiveResp { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(25)]
        string HFReceiveStat { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(26)]
        string HFReceiveData { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(27)]
        int HFReceiveDataLen { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(28)]
        bool CancelFlag { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(29)]
        bool DTRLineControl { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(30)]
        bool RTSLineControl { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(31)]
        bool BreakControl { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(32)]
        string PrinterDeviceName { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(33)]
        bool AutoHandshake { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(34)]
        int SendDelayTime { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(35)]
        int WriteFileTimeOut { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(36)]
        int LogFlag { get; set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(37)]
        string LogFileFolder { get; set; }
        /// <summary>
        /// The methods start at DispId 38, right after the last property at 37. Properties and
        /// methods share one numbering space here, so any new member needs a number that neither
        /// set uses.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(38)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxOpenPort();
        [global::System.Runtime.InteropServices.DispIdAttribute(39)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxClosePort();
        [global::System.Runtime.InteropServices.DispIdAttribute(40)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxSendCommandRR(int iRecMode, int lBusyTimeOut);
        [global::System.Runtime.InteropServices.DispIdAttribute(41)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxSendCommand();
        [global::System.Runtime.InteropServices.DispIdAttribute(42)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxReceiveResponse(int iRecMode, int lBusyTimeOut);
        [global::System.Runtime.InteropServices.DispIdAttribute(43)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxSendDataBCCRR(int lResponseMode, int lRetryCount);
        [global::System.Runtime.InteropServices.DispIdAttribute(44)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxSendData(int lACKCheck, int lRetryCount, int lStxEtxBcc);
        [global::System.Runtime.InteropServices.DispIdAttribute(45)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxReceiveData(int lResponseMode, int lACKResponse, int lStxEtxBcc);
        [global::System.Runtime.InteropServices.DispIdAttribute(46)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxReceiveDataHF(int lResponseMode, int lACKJudge);
        [global::System.Runtime.InteropServices.DispIdAttribute(47)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxComBufferClear(int lTxRxFlag);
        [global::System.Runtime.InteropServices.DispIdAttribute(48)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxSendBinaryCommandRR(int lResponseMode, int lRetryCount);
        [global::System.Runtime.InteropServices.DispIdAttribute(49)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxSendBinaryCommand(int lRetryCount);
        [global::System.Runtime.InteropServices.DispIdAttribute(50)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxReceiveBinaryReport(int lResponseMode, int lRetryCount);
        [global::System.Runtime.InteropServices.DispIdAttribute(51)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxSendBinaryData();
        [global::System.Runtime.InteropServices.DispIdAttribute(52)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxReceiveBinaryData();
        [global::System.Runtime.InteropServices.DispIdAttribute(53)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxPrintJobClear();
        [global::System.Runtime.InteropServices.DispIdAttribute(54)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        int pcxSendDataHFRR(int lResponseMode, int lACKJudge);
        [global::System.Runtime.InteropServices.DispIdAttribute(55)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void pcxResPropertyClear();
        [global::System.Runtime.InteropServices.DispIdAttribute(56)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string pcxCharAscHConv(
            int lConvMode,
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string csQConvStr);
        [global::System.Runtime.InteropServices.DispIdAttribute(57)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string pcxDataSumCalc([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string csQSumStr);
        [global::System.Runtime.InteropServices.DispIdAttribute(58)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string pcxJISconvSJIS(
            int lJConvMode,
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string csQJConvStr);
    }
    /// <summary>
    /// This is the interface the control calls back on. It is IDispatch-based like _DPCCAx, but
    /// runs in the other direction: a .NET object that implements it, such as the sink helper
    /// below, receives the calls by DispId 1 to 5.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute]
    [global::System.Runtime.InteropServices.GuidAttribute("9963A7A2-E6FE-45C1-8078-8D67AB251F90")]
    [global::System.Runtime.InteropServices.InterfaceTypeAttribute(global::System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    public interface _DPCCAxEvents
    {
        /// <summary>
        /// The control raises pcxCommEvent by invoking DispId 1 on the sink. The method name
        /// matters only to .NET code, and the single int arrives as lEvent.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void pcxCommEvent(int lEvent);
        /// <summary>
        /// DispId 2 is raised with one int. The sink helper's pcxReceiveResponseEvent handles it by
        /// calling the delegate in m_pcxReceiveResponseEventDelegate.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void pcxReceiveResponseEvent(int lResponse);
        /// <summary>
        /// DispId 3 passes one int, lBinaryReport, which the sink forwards without looking at it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void pcxReceiveBinaryReportEvent(int lBinaryReport);
        /// <summary>
        /// DispId 4 and DispId 5 below have the same signature. Only the DispId tells the control
        /// which one it is raising.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(4)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void pcxReceiveDataBCCEvent(int lResponse);
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(
            global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall |
            global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void pcxReceiveDataHFEvent(int lResponse);
    }

    /// <summary>
    /// The coclass interface: the control's methods and properties together with its events, so
    /// one reference reaches both.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute]
    [global::System.Runtime.InteropServices.GuidAttribute("B5373058-A8BA-4D7B-88EB-7F0127B7A4EC")]
    [global::System.Runtime.InteropServices.CoClassAttribute(typeof(PCCAxClass))]
    public interface PCCAx : _DPCCAx, _DPCCAxEvents_Event
    {
    }
    /// <summary>
    /// The control's five events as .NET events; _DPCCAxEvents_EventProvider joins them to the
    /// connection point.
    /// </summary>
    [global::System.Runtime.InteropServices.ComEventInterfaceAttribute(typeof(_DPCCAxEvents), typeof(_DPCCAxEvents_EventProvider))]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public interface _DPCCAxEvents_Event
    {
        event _DPCCAxEvents_pcxCommEventEventHandler pcxCommEvent;
        event _DPCCAxEvents_pcxReceiveResponseEventEventHandler pcxReceiveResponseEvent;
        event _DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler pcxReceiveBinaryReportEvent;
        event _DPCCAxEvents_pcxReceiveDataBCCEventEventHandler pcxReceiveDataBCCEvent;
        event _DPCCAxEvents_pcxReceiveDataHFEventEventHandler pcxReceiveDataHFEvent;
    }
    /// <summary>
    /// This is the object the control actually calls. It holds one delegate per event, and each of
    /// its methods forwards the int to the stored delegate. ClassInterfaceType.None means COM sees
    /// only this object's _DPCCAxEvents interface, and FHidden marks the class as hidden in type
    /// libraries.
    /// </summary>
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class _DPCCAxEvents_SinkHelper : _DPCCAxEvents
    {
        /// <summary>
        /// The field is public so code outside the class can attach a handler by writing it. Null
        /// means no subscriber, and pcxCommEvent then ignores the call. A combined delegate stored
        /// here lets several handlers share one sink.
        /// </summary>
        public _DPCCAxEvents_pcxCommEventEventHandler m_pcxCommEventDelegate = null;
        /// <summary>
        /// The same rule applies to the other four delegate fields: each one is read only by its
        /// matching method, and a null field drops that event.
        /// </summary>
        public _DPCCAxEvents_pcxReceiveResponseEventEventHandler m_pcxReceiveResponseEventDelegate = null;
        public _DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler m_pcxReceiveBinaryReportEventDelegate = null;
        public _DPCCAxEvents_pcxReceiveDataBCCEventEventHandler m_pcxReceiveDataBCCEventDelegate = null;
        public _DPCCAxEvents_pcxReceiveDataHFEventEventHandler m_pcxReceiveDataHFEventDelegate = null;
        /// <summary>
        /// The cookie starts at 0, and nothing in this class reads or changes it afterwards, so any
        /// other value it holds was written from outside the class.
        /// </summary>
        public int m_dwCookie = 0;

        /// <summary>
        /// The constructor is internal, so only code in the same assembly can create a sink; from
        /// outside, the only way in is through its _DPCCAxEvents interface.
        /// </summary>
        internal _DPCCAxEvents_SinkHelper()
        {
        }

        /// <summary>
        /// Called by the control through DispId 1. The int is passed on as it arrived.
        /// </summary>
        public void pcxCommEvent(int lEvent)
        {
            // Without a subscriber the field is null, and the call must return without doing
            // anything instead of throwing a NullReferenceException back into the control.
            if ((m_pcxCommEventDelegate != null))
            {
                // The handler runs on the thread that delivers the COM call. An exception it
                // throws is not caught here, so it leaves this method and goes back toward the
                // control's call.
                m_pcxCommEventDelegate(lEvent);
                // Leaving right after the single delegate call means each event reaches the
                // handler chain exactly once.
                return;
            }
        }
        /// <summary>
        /// Handles DispId 2 in the same way as pcxCommEvent, but with its own field. A handler on
        /// one event never receives another event's calls.
        /// </summary>
        public void pcxReceiveResponseEvent(int lResponse)
        {
            // A null field drops the response event silently, so the control gets no signal that
            // nobody is listening.
            if ((m_pcxReceiveResponseEventDelegate != null))
            {
                // lResponse goes to the handlers unchanged. Any decoding of its value is left to
                // them.
                m_pcxReceiveResponseEventDelegate(lResponse);
                return;
            }
        }
        /// <summary>
        /// Handles DispId 3, using the binary-report delegate field.
        /// </summary>
        public void pcxReceiveBinaryReportEvent(int lBinaryReport)
        {
            // A null check guards this call as well, so with no subscriber, a binary report from
            // the control is discarded.
            if ((m_pcxReceiveBinaryReportEventDelegate != null))
            {
                // lBinaryReport is passed through as is.
                m_pcxReceiveBinaryReportEventDelegate(lBinaryReport);
                return;
            }
        }
        /// <summary>
        /// Handles DispId 4. Its int is called lResponse, like the response event's, but it is
        /// stored and forwarded separately.
        /// </summary>
        public void pcxReceiveDataBCCEvent(int lResponse)
        {
            // Without a subscriber the BCC event is dropped here.
            if ((m_pcxReceiveDataBCCEventDelegate != null))
            {
                // The handler receives the same int the control passed.
                m_pcxReceiveDataBCCEventDelegate(lResponse);
                return;
            }
        }
        /// <summary>
        /// Handles DispId 5, the last of the five source methods.
        /// </summary>
        public void pcxReceiveDataHFEvent(int lResponse)
        {
            // A null field drops the call, just as in the four methods above.
            if ((m_pcxReceiveDataHFEventDelegate != null))
            {
                // lResponse is handed to the HF handlers unchanged.
                m_pcxReceiveDataHFEventDelegate(lResponse);
                // After this return no further code runs in the sink for the event.
                return;
            }
        }
    }
}
#pragma warning restore 1591

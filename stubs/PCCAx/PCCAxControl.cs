// Stand-in for the ActiveX control (the .ocx behind CLSID 8CD60D34-3E71-4CFC-A0D3-25F50B48073F),
// which is not to be had here. It does the control's own work on an in-memory line to the
// stand-in Printer. AxPCCAx finds it by its Guid.
namespace PCCAx
{
    using System;
    using System.Collections.Generic;
    using System.Diagnostics;
    using System.IO;
    using System.Runtime.InteropServices;
    using System.Text;
    using System.Windows.Forms;

    [Guid("8CD60D34-3E71-4CFC-A0D3-25F50B48073F")]
    public class PCCAxControl : PCCAXLib.PCCAx
    {
        private const int RET_PCX_SUCCESS = 0;
        private const int RET_PCX_EVENT_SUCCESS = 1;
        private const int RET_PCX_ACK = 2;
        private const int RET_PCX_NAK = 3;
        private const int RET_PCX_RESPONSE = 10;
        private const int RET_PCX_READY = 11;
        private const int RET_PCX_BUSY = 12;
        private const int RET_PCX_CANCELED = 20;
        private const int RET_PCX_ERR_PARAM = 100;
        private const int RET_PCX_ERR_PORT = 101;
        private const int RET_PCX_ERR_RES_TIMEOUT = 110;
        private const int RET_PCX_ERR_CTS_TIMEOUT = 111;
        private const int RET_PCX_ERR_DSR_TIMEOUT = 112;
        private const int RET_PCX_ERR_BUSY_TIMEOUT = 113;
        private const int RET_PCX_ERR_BCC_RETRY = 120;
        private const int RET_PCX_ERR_BUFFEROVER = 130;
        private const int RET_PCX_ERR_BUSY = 140;

        private const int EVT_PCX_RXCHAR = 1;
        private const int EVT_PCX_TXEMPTY = 2;
        private const int EVT_PCX_ERR_BUFFER_OVERFLOW = 4;
        private const int EVT_PCX_CTS = 8;
        private const int EVT_PCX_DSR = 16;
        private const int EVT_PCX_RLSD = 32;
        private const int EVT_PCX_BREAK = 64;

        private static readonly int[] BaudRates = { 1200, 2400, 4800, 9600, 19200, 38400, 57600, 115200 };

        private readonly Printer printer = new Printer();

        /// <summary>
        /// The receive buffer: each answer the printer wrote, oldest first.
        /// </summary>
        private readonly List<byte[]> received = new List<byte[]>();

        /// <summary>
        /// The pcxCommEvent codes a call caused, raised once it has returned.
        /// </summary>
        private readonly List<int> caused = new List<int>();

        private readonly Queue<Action> posted = new Queue<Action>();

        private Timer messageLoop;

        private bool portOpen;

        private bool asyncPending;

        private byte lastAnswer;

        private bool dtrLineControl = true;

        private bool rtsLineControl = true;

        private bool breakControl;

        public event PCCAXLib._DPCCAxEvents_pcxCommEventEventHandler pcxCommEvent;

        public event PCCAXLib._DPCCAxEvents_pcxReceiveResponseEventEventHandler pcxReceiveResponseEvent;

        public event PCCAXLib._DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler pcxReceiveBinaryReportEvent;

        public event PCCAXLib._DPCCAxEvents_pcxReceiveDataBCCEventEventHandler pcxReceiveDataBCCEvent;

        public event PCCAXLib._DPCCAxEvents_pcxReceiveDataHFEventEventHandler pcxReceiveDataHFEvent;

        public string GetPortNames
        {
            get { return "COM1"; }
            set { }
        }

        public int PortNo { get; set; } = 1;

        public int BaudRate { get; set; } = 9600;

        public string DataBit { get; set; } = "8";

        public string Parity { get; set; } = "N";

        public bool DSRCheck { get; set; }

        public bool CTSCheck { get; set; }

        public int TXBufferSize { get; set; } = 4096;

        public int RXBufferSize { get; set; } = 4096;

        public int ACKTimer { get; set; } = 3000;

        public int ResponseTimer { get; set; } = 10000;

        /// <summary>
        /// DSR, CTS and RLSD, "1" for on; the printer wires DTR back to DSR and RLSD, RTS to CTS.
        /// </summary>
        public string GetCommStatus
        {
            get
            {
                if (!this.portOpen)
                {
                    return "000";
                }
                return (this.dtrLineControl ? "1" : "0") + (this.rtsLineControl ? "1" : "0") + (this.dtrLineControl ? "1" : "0");
            }
            set { }
        }

        public bool Claimed
        {
            get { return this.portOpen; }
            set { }
        }

        public string Version
        {
            get { return typeof(PCCAxControl).Assembly.GetName().Version.ToString(); }
            set { }
        }

        public int EventMask { get; set; }

        public string SendData { get; set; } = "";

        public string ReceiveData { get; set; } = "";

        public int ReceiveDataLen { get; set; }

        public string PollCmdComSts { get; set; } = "";

        public string PollCmdSen { get; set; } = "";

        public string PollCmdErr { get; set; } = "";

        public string PollCmdResData { get; set; } = "";

        public string HFReceiveReserve { get; set; } = "";

        public string HFReceiveResp { get; set; } = "";

        public string HFReceiveStat { get; set; } = "";

        public string HFReceiveData { get; set; } = "";

        public int HFReceiveDataLen { get; set; }

        public bool CancelFlag { get; set; }

        public bool DTRLineControl
        {
            get
            {
                return this.dtrLineControl;
            }
            set
            {
                if (this.portOpen && value != this.dtrLineControl)
                {
                    this.caused.Add(EVT_PCX_DSR);
                    this.caused.Add(EVT_PCX_RLSD);
                }
                this.dtrLineControl = value;
                this.RaiseCaused();
            }
        }

        public bool RTSLineControl
        {
            get
            {
                return this.rtsLineControl;
            }
            set
            {
                if (this.portOpen && value != this.rtsLineControl)
                {
                    this.caused.Add(EVT_PCX_CTS);
                }
                this.rtsLineControl = value;
                this.RaiseCaused();
            }
        }

        public bool BreakControl
        {
            get
            {
                return this.breakControl;
            }
            set
            {
                if (this.portOpen && value && !this.breakControl)
                {
                    this.caused.Add(EVT_PCX_BREAK);
                }
                this.breakControl = value;
                this.RaiseCaused();
            }
        }

        public string PrinterDeviceName { get; set; } = "";

        public bool AutoHandshake { get; set; }

        public int SendDelayTime { get; set; }

        public int WriteFileTimeOut { get; set; } = 10000;

        public int LogFlag { get; set; }

        public string LogFileFolder { get; set; } = "";

        public int pcxOpenPort()
        {
            if (this.asyncPending)
            {
                return RET_PCX_ERR_BUSY;
            }
            if (Array.IndexOf(BaudRates, this.BaudRate) < 0
                || (this.DataBit != "7" && this.DataBit != "8")
                || (this.Parity != "N" && this.Parity != "E" && this.Parity != "O")
                || this.TXBufferSize < 1 || this.RXBufferSize < 1)
            {
                return RET_PCX_ERR_PARAM;
            }
            if (this.PortNo != 1 || this.portOpen)
            {
                return RET_PCX_ERR_PORT;
            }
            this.portOpen = true;
            return RET_PCX_SUCCESS;
        }

        public int pcxClosePort()
        {
            if (this.asyncPending)
            {
                return RET_PCX_ERR_BUSY;
            }
            if (!this.portOpen)
            {
                return RET_PCX_ERR_PORT;
            }
            this.portOpen = false;
            this.received.Clear();
            return RET_PCX_SUCCESS;
        }

        public int pcxSendData(int lACKCheck, int lRetryCount, int lStxEtxBcc)
        {
            byte[] block = lStxEtxBcc == 1 ? Printer.Frame(this.Text()) : this.Text();
            return this.Run(IsFlag(lACKCheck) && lRetryCount >= 0 && IsFlag(lStxEtxBcc), 0, delegate
            {
                if (lACKCheck == 0)
                {
                    return this.Send(block, false);
                }
                int result = this.SendForAck(block, false, lRetryCount, RET_PCX_ERR_BCC_RETRY);
                return result == RET_PCX_SUCCESS ? RET_PCX_ACK : result;
            }, null);
        }

        public int pcxReceiveData(int lResponseMode, int lACKResponse, int lStxEtxBcc)
        {
            return this.Run(IsFlag(lResponseMode) && IsFlag(lACKResponse) && IsFlag(lStxEtxBcc), lResponseMode, delegate
            {
                byte[] response;
                int result = this.ReceiveResponse(this.ResponseTimer, IsResponse, out response);
                if (result != RET_PCX_SUCCESS)
                {
                    return result;
                }
                byte[] data = lStxEtxBcc == 1 ? Printer.Unframe(response) : response;
                if (lACKResponse == 1)
                {
                    this.Send(new byte[] { data == null ? Printer.NAK : Printer.ACK }, false);
                }
                if (data == null)
                {
                    return RET_PCX_NAK;
                }
                this.FillText(data);
                return RET_PCX_RESPONSE;
            }, this.RaiseReceiveDataBCC);
        }

        public int pcxSendDataBCCRR(int lResponseMode, int lRetryCount)
        {
            byte[] block = Printer.Frame(this.Text());
            return this.Run(IsFlag(lResponseMode) && lRetryCount >= 0, lResponseMode, delegate
            {
                byte[] response;
                int result = this.SendForAck(block, false, lRetryCount, RET_PCX_ERR_BCC_RETRY);
                if (result == RET_PCX_SUCCESS)
                {
                    result = this.ReceiveResponse(this.ResponseTimer, IsResponse, out response);
                    if (result == RET_PCX_SUCCESS)
                    {
                        byte[] data = Printer.Unframe(response);
                        if (data == null)
                        {
                            return RET_PCX_NAK;
                        }
                        this.FillText(data);
                        return RET_PCX_RESPONSE;
                    }
                }
                return result;
            }, this.RaiseReceiveDataBCC);
        }

        public int pcxSendCommand()
        {
            byte[] block = Printer.Frame(this.Text());
            return this.Run(true, 0, delegate
            {
                int result = this.SendForAck(block, true, 0, RET_PCX_NAK);
                return result == RET_PCX_SUCCESS ? RET_PCX_ACK : result;
            }, null);
        }

        public int pcxSendCommandRR(int iRecMode, int lBusyTimeOut)
        {
            byte[] block = Printer.Frame(this.Text());
            return this.Run(IsFlag(iRecMode) && lBusyTimeOut >= 0, iRecMode, delegate
            {
                return this.Poll(block, true, this.ResponseTimer, lBusyTimeOut);
            }, this.RaiseReceiveResponse);
        }

        public int pcxReceiveResponse(int iRecMode, int lBusyTimeOut)
        {
            byte[] block = Printer.Frame(this.Text());
            return this.Run(IsFlag(iRecMode) && lBusyTimeOut >= 0, iRecMode, delegate
            {
                return this.Poll(block, false, this.ACKTimer, lBusyTimeOut);
            }, this.RaiseReceiveResponse);
        }

        public int pcxReceiveDataHF(int lResponseMode, int lACKJudge)
        {
            return this.Run(IsFlag(lResponseMode) && IsFlag(lACKJudge), lResponseMode, delegate
            {
                return this.ReceiveHF(lACKJudge);
            }, this.RaiseReceiveDataHF);
        }

        public int pcxSendDataHFRR(int lResponseMode, int lACKJudge)
        {
            byte[] block = Printer.Frame(this.Text());
            return this.Run(IsFlag(lResponseMode) && IsFlag(lACKJudge), lResponseMode, delegate
            {
                int result = this.Send(block, false);
                if (result != RET_PCX_SUCCESS)
                {
                    return result;
                }
                byte[] answer;
                result = this.ReceiveResponse(this.ACKTimer, IsAnswer, out answer);
                if (result != RET_PCX_SUCCESS)
                {
                    return result;
                }
                this.HFReceiveResp = answer[0] == Printer.ACK ? "ACK" : "NAK";
                if (answer[0] == Printer.NAK && lACKJudge == 1)
                {
                    return RET_PCX_NAK;
                }
                return this.ReceiveHF(lACKJudge);
            }, this.RaiseReceiveDataHF);
        }

        /// <summary>
        /// Flag 0 empties both buffers, 1 the send buffer, 2 the receive buffer. Each block is
        /// written as soon as it is sent, so the send buffer holds nothing to empty.
        /// </summary>
        public int pcxComBufferClear(int lTxRxFlag)
        {
            return this.Run(lTxRxFlag >= 0 && lTxRxFlag <= 2, 0, delegate
            {
                if (lTxRxFlag != 1)
                {
                    this.received.Clear();
                }
                return RET_PCX_SUCCESS;
            }, null);
        }

        public int pcxSendBinaryCommand(int lRetryCount)
        {
            byte[] block = FromHex(this.SendData);
            return this.Run(block != null && lRetryCount >= 0, 0, delegate
            {
                int result = this.SendForAck(block, false, lRetryCount, RET_PCX_ERR_BCC_RETRY);
                return result == RET_PCX_SUCCESS ? RET_PCX_ACK : result;
            }, null);
        }

        public int pcxSendBinaryCommandRR(int lResponseMode, int lRetryCount)
        {
            byte[] block = FromHex(this.SendData);
            return this.Run(block != null && IsFlag(lResponseMode) && lRetryCount >= 0, lResponseMode, delegate
            {
                int result = this.SendForAck(block, false, lRetryCount, RET_PCX_ERR_BCC_RETRY);
                return result == RET_PCX_SUCCESS ? this.ReceiveBinary() : result;
            }, this.RaiseReceiveBinaryReport);
        }

        public int pcxReceiveBinaryReport(int lResponseMode, int lRetryCount)
        {
            return this.Run(IsFlag(lResponseMode) && lRetryCount >= 0, lResponseMode, this.ReceiveBinary, this.RaiseReceiveBinaryReport);
        }

        public int pcxSendBinaryData()
        {
            byte[] block = FromHex(this.SendData);
            return this.Run(block != null, 0, delegate
            {
                return this.Send(block, false);
            }, null);
        }

        public int pcxReceiveBinaryData()
        {
            return this.Run(true, 0, delegate
            {
                int result = this.Wait(this.ResponseTimer, delegate { return this.received.Count > 0; });
                if (result != RET_PCX_SUCCESS)
                {
                    return result;
                }
                List<byte> bytes = new List<byte>();
                foreach (byte[] piece in this.received)
                {
                    bytes.AddRange(piece);
                }
                this.received.Clear();
                if (bytes.Count > this.RXBufferSize)
                {
                    this.caused.Add(EVT_PCX_ERR_BUFFER_OVERFLOW);
                    return RET_PCX_ERR_BUFFEROVER;
                }
                this.FillHex(bytes.ToArray());
                return RET_PCX_RESPONSE;
            }, null);
        }

        /// <summary>
        /// Cancels every job queued on the CUPS printer named by PrinterDeviceName.
        /// </summary>
        public int pcxPrintJobClear()
        {
            if (this.asyncPending)
            {
                return RET_PCX_ERR_BUSY;
            }
            if (string.IsNullOrEmpty(this.PrinterDeviceName))
            {
                return RET_PCX_ERR_PARAM;
            }
            ProcessStartInfo start = new ProcessStartInfo("cancel");
            start.Arguments = "-a \"" + this.PrinterDeviceName.Replace("\"", "\\\"") + "\"";
            start.UseShellExecute = false;
            start.RedirectStandardError = true;
            try
            {
                using (Process cancel = Process.Start(start))
                {
                    cancel.StandardError.ReadToEnd();
                    cancel.WaitForExit();
                    return cancel.ExitCode == 0 ? RET_PCX_SUCCESS : RET_PCX_ERR_PORT;
                }
            }
            catch (System.ComponentModel.Win32Exception)
            {
                return RET_PCX_ERR_PORT;
            }
        }

        public void pcxResPropertyClear()
        {
            this.ReceiveData = "";
            this.ReceiveDataLen = 0;
            this.PollCmdComSts = "";
            this.PollCmdSen = "";
            this.PollCmdErr = "";
            this.PollCmdResData = "";
            this.HFReceiveReserve = "";
            this.HFReceiveResp = "";
            this.HFReceiveStat = "";
            this.HFReceiveData = "";
            this.HFReceiveDataLen = 0;
        }

        public string pcxCharAscHConv(int lConvMode, string csQConvStr)
        {
            if (lConvMode == 0)
            {
                return ToHex(Encoding.Default.GetBytes(csQConvStr));
            }
            byte[] bytes = lConvMode == 1 ? FromHex(csQConvStr) : null;
            return bytes == null ? "" : Encoding.Default.GetString(bytes);
        }

        public string pcxDataSumCalc(string csQSumStr)
        {
            int sum = 0;
            foreach (byte b in Encoding.Default.GetBytes(csQSumStr))
            {
                sum += b;
            }
            return (sum % 256).ToString("X2");
        }

        /// <summary>
        /// The string holds one byte a character: mode 0 turns JIS (ISO-2022-JP) bytes into
        /// Shift-JIS bytes, mode 1 turns them back.
        /// </summary>
        public string pcxJISconvSJIS(int lJConvMode, string csQJConvStr)
        {
            if (lJConvMode != 0 && lJConvMode != 1)
            {
                return "";
            }
            Encoding bytesAsText = Encoding.GetEncoding(28591);
            Encoding jis = Encoding.GetEncoding(50220);
            Encoding sjis = Encoding.GetEncoding(932);
            Encoding from = lJConvMode == 0 ? jis : sjis;
            Encoding to = lJConvMode == 0 ? sjis : jis;
            return bytesAsText.GetString(to.GetBytes(from.GetString(bytesAsText.GetBytes(csQJConvStr))));
        }

        private static bool IsFlag(int value)
        {
            return value == 0 || value == 1;
        }

        private static bool IsAnswer(byte[] piece)
        {
            return piece.Length == 1 && (piece[0] == Printer.ACK || piece[0] == Printer.NAK);
        }

        private static bool IsResponse(byte[] piece)
        {
            return !IsAnswer(piece);
        }

        private static string ToHex(byte[] bytes)
        {
            StringBuilder hex = new StringBuilder();
            foreach (byte b in bytes)
            {
                hex.Append(b.ToString("X2"));
            }
            return hex.ToString();
        }

        /// <summary>
        /// Hex pairs to bytes, or null when the text is not hex pairs.
        /// </summary>
        private static byte[] FromHex(string hex)
        {
            if (hex == null || hex.Length % 2 != 0)
            {
                return null;
            }
            byte[] bytes = new byte[hex.Length / 2];
            for (int i = 0; i < bytes.Length; i++)
            {
                if (!byte.TryParse(hex.Substring(i * 2, 2), System.Globalization.NumberStyles.AllowHexSpecifier, null, out bytes[i]))
                {
                    return null;
                }
            }
            return bytes;
        }

        private byte[] Text()
        {
            return Encoding.Default.GetBytes(this.SendData ?? "");
        }

        /// <summary>
        /// The rules every exchange call shares: 140 while an asynchronous call is pending, 101 on
        /// a closed port, 100 for a bad argument or timer. Mode 1 returns at once and runs the
        /// exchange from the message loop, ending with its event.
        /// </summary>
        private int Run(bool valid, int mode, Func<int> exchange, Action<int> raise)
        {
            if (this.asyncPending)
            {
                return RET_PCX_ERR_BUSY;
            }
            if (!this.portOpen)
            {
                return RET_PCX_ERR_PORT;
            }
            if (!valid || this.ACKTimer < 0 || this.ResponseTimer < 0 || this.SendDelayTime < 0)
            {
                return RET_PCX_ERR_PARAM;
            }
            if (mode == 0)
            {
                int result = exchange();
                this.RaiseCaused();
                return result;
            }
            this.asyncPending = true;
            this.Post(delegate
            {
                int result = exchange();
                this.asyncPending = false;
                this.RaiseCaused();
                raise(result);
            });
            return RET_PCX_EVENT_SUCCESS;
        }

        /// <summary>
        /// Waits up to ms for done, keeping window messages flowing: 0 when done, 110 when the time
        /// ran out, 20 when CancelFlag ended the wait.
        /// </summary>
        private int Wait(int ms, Func<bool> done)
        {
            Stopwatch watch = Stopwatch.StartNew();
            while (!done())
            {
                if (watch.ElapsedMilliseconds >= ms)
                {
                    return RET_PCX_ERR_RES_TIMEOUT;
                }
                if (this.CancelFlag)
                {
                    this.CancelFlag = false;
                    return RET_PCX_CANCELED;
                }
                Application.DoEvents();
                System.Threading.Thread.Sleep(1);
            }
            return RET_PCX_SUCCESS;
        }

        private int Send(byte[] block, bool command)
        {
            if (block.Length > this.TXBufferSize)
            {
                return RET_PCX_ERR_BUFFEROVER;
            }
            int result;
            if (this.SendDelayTime > 0 && (result = this.Wait(this.SendDelayTime, delegate { return false; })) == RET_PCX_CANCELED)
            {
                return result;
            }
            if (this.DSRCheck && (result = this.Wait(this.ACKTimer, delegate { return this.dtrLineControl; })) != RET_PCX_SUCCESS)
            {
                return result == RET_PCX_CANCELED ? result : RET_PCX_ERR_DSR_TIMEOUT;
            }
            if ((this.CTSCheck || this.AutoHandshake) && (result = this.Wait(this.ACKTimer, delegate { return this.rtsLineControl; })) != RET_PCX_SUCCESS)
            {
                return result == RET_PCX_CANCELED ? result : RET_PCX_ERR_CTS_TIMEOUT;
            }
            this.Log(">", block);
            this.caused.Add(EVT_PCX_TXEMPTY);
            foreach (byte[] answer in this.printer.Receive(block, command))
            {
                this.Log("<", answer);
                this.received.Add(answer);
            }
            return RET_PCX_SUCCESS;
        }

        /// <summary>
        /// Sends the block and waits for its ACK, sending it again on NAK up to retries times;
        /// nakResult when the last try is answered NAK.
        /// </summary>
        private int SendForAck(byte[] block, bool command, int retries, int nakResult)
        {
            for (int attempt = 0; ; attempt++)
            {
                byte[] answer;
                int result = this.Send(block, command);
                if (result == RET_PCX_SUCCESS)
                {
                    result = this.ReceiveResponse(this.ACKTimer, IsAnswer, out answer);
                }
                else
                {
                    return result;
                }
                if (result != RET_PCX_SUCCESS || answer[0] == Printer.ACK)
                {
                    return result;
                }
                if (attempt >= retries)
                {
                    return nakResult;
                }
            }
        }

        /// <summary>
        /// Takes the next piece of the receive buffer that wanted accepts, dropping those before
        /// it; the last ACK or NAK met is kept for HFReceiveResp.
        /// </summary>
        private int ReceiveResponse(int timer, Predicate<byte[]> wanted, out byte[] piece)
        {
            byte[] found = null;
            int result = this.Wait(timer, delegate
            {
                while (found == null && this.received.Count > 0)
                {
                    byte[] next = this.received[0];
                    this.received.RemoveAt(0);
                    if (IsAnswer(next))
                    {
                        this.lastAnswer = next[0];
                    }
                    if (wanted(next))
                    {
                        found = next;
                    }
                }
                return found != null;
            });
            piece = found;
            if (result == RET_PCX_SUCCESS && found.Length > this.RXBufferSize)
            {
                this.caused.Add(EVT_PCX_ERR_BUFFER_OVERFLOW);
                return RET_PCX_ERR_BUFFEROVER;
            }
            return result;
        }

        /// <summary>
        /// Reads the printer's status into the PollCmd fields: 11 READY, 12 BUSY; with busyTimeOut,
        /// sends the command again about every 100 ms while BUSY and gives 113 when it runs out.
        /// </summary>
        private int Poll(byte[] command, bool send, int timer, int busyTimeOut)
        {
            Stopwatch watch = Stopwatch.StartNew();
            while (true)
            {
                byte[] response;
                int result = send ? this.SendForAck(command, true, 0, RET_PCX_NAK) : RET_PCX_SUCCESS;
                if (result == RET_PCX_SUCCESS)
                {
                    result = this.ReceiveResponse(timer, IsResponse, out response);
                }
                else
                {
                    return result;
                }
                if (result != RET_PCX_SUCCESS)
                {
                    return result;
                }
                string data = Encoding.Default.GetString(Printer.Unframe(response) ?? response);
                this.PollCmdComSts = data.Substring(0, 1);
                this.PollCmdSen = data.Substring(1, 1);
                this.PollCmdErr = data.Substring(2, 1);
                this.PollCmdResData = data.Substring(3);
                if (this.PollCmdComSts != "1")
                {
                    return RET_PCX_READY;
                }
                if (busyTimeOut == 0)
                {
                    return RET_PCX_BUSY;
                }
                if (watch.ElapsedMilliseconds >= busyTimeOut)
                {
                    return RET_PCX_ERR_BUSY_TIMEOUT;
                }
                if (this.Wait(100, delegate { return false; }) == RET_PCX_CANCELED)
                {
                    return RET_PCX_CANCELED;
                }
                send = true;
            }
        }

        private int ReceiveHF(int ackJudge)
        {
            byte[] response;
            int result = this.ReceiveResponse(this.ResponseTimer, delegate(byte[] piece)
            {
                return IsResponse(piece) || (ackJudge == 1 && piece[0] == Printer.NAK);
            }, out response);
            if (result != RET_PCX_SUCCESS)
            {
                return result;
            }
            this.HFReceiveResp = this.lastAnswer == Printer.ACK ? "ACK" : this.lastAnswer == Printer.NAK ? "NAK" : "";
            if (IsAnswer(response))
            {
                return RET_PCX_NAK;
            }
            string data = Encoding.Default.GetString(Printer.Unframe(response) ?? response);
            this.HFReceiveStat = data.Substring(0, 1);
            this.HFReceiveReserve = data.Substring(1, 2);
            this.HFReceiveData = data.Substring(3);
            this.HFReceiveDataLen = Encoding.Default.GetByteCount(this.HFReceiveData);
            return RET_PCX_RESPONSE;
        }

        private int ReceiveBinary()
        {
            byte[] response;
            int result = this.ReceiveResponse(this.ResponseTimer, IsResponse, out response);
            if (result == RET_PCX_SUCCESS)
            {
                this.FillHex(response);
                return RET_PCX_RESPONSE;
            }
            return result;
        }

        private void FillText(byte[] data)
        {
            this.ReceiveData = Encoding.Default.GetString(data);
            this.ReceiveDataLen = data.Length;
        }

        private void FillHex(byte[] data)
        {
            this.ReceiveData = ToHex(data);
            this.ReceiveDataLen = data.Length;
        }

        private void Log(string direction, byte[] block)
        {
            if (this.LogFlag != 1)
            {
                return;
            }
            string folder = this.LogFileFolder == "" ? AppDomain.CurrentDomain.BaseDirectory : this.LogFileFolder;
            File.AppendAllText(Path.Combine(folder, "PCCAx.log"), direction + " " + ToHex(block) + Environment.NewLine);
        }

        /// <summary>
        /// Raises, from the message loop, pcxCommEvent for each code the last call caused whose
        /// bit is set in EventMask, and EVT_PCX_RXCHAR when it left bytes in the receive buffer.
        /// </summary>
        private void RaiseCaused()
        {
            if (this.received.Count > 0)
            {
                this.caused.Add(EVT_PCX_RXCHAR);
            }
            foreach (int code in this.caused)
            {
                if ((this.EventMask & code) != 0)
                {
                    int lEvent = code;
                    this.Post(delegate
                    {
                        if (this.pcxCommEvent != null)
                        {
                            this.pcxCommEvent(lEvent);
                        }
                    });
                }
            }
            this.caused.Clear();
        }

        private void RaiseReceiveResponse(int result)
        {
            if (this.pcxReceiveResponseEvent != null)
            {
                this.pcxReceiveResponseEvent(result);
            }
        }

        private void RaiseReceiveDataBCC(int result)
        {
            if (this.pcxReceiveDataBCCEvent != null)
            {
                this.pcxReceiveDataBCCEvent(result);
            }
        }

        private void RaiseReceiveDataHF(int result)
        {
            if (this.pcxReceiveDataHFEvent != null)
            {
                this.pcxReceiveDataHFEvent(result);
            }
        }

        private void RaiseReceiveBinaryReport(int result)
        {
            if (this.pcxReceiveBinaryReportEvent != null)
            {
                this.pcxReceiveBinaryReportEvent(result);
            }
        }

        /// <summary>
        /// Runs the action from the message loop, in the order posted.
        /// </summary>
        private void Post(Action action)
        {
            this.posted.Enqueue(action);
            if (this.messageLoop == null)
            {
                this.messageLoop = new Timer();
                this.messageLoop.Interval = 1;
                this.messageLoop.Tick += delegate
                {
                    this.messageLoop.Stop();
                    while (this.posted.Count > 0)
                    {
                        this.posted.Dequeue()();
                    }
                };
            }
            this.messageLoop.Start();
        }
    }
}

// Stand-in for the serial printer on port 1, at the other end of the stand-in control's line.
// It answers every block the control writes.
namespace PCCAx
{
    using System;
    using System.Collections.Generic;

    /// <summary>
    /// The printer behind the port. It checks frames, answers ACK or NAK and a response, and stays
    /// busy printing for 100 ms a byte of print data.
    /// </summary>
    internal class Printer
    {
        internal const byte STX = 0x02;
        internal const byte ETX = 0x03;
        internal const byte ACK = 0x06;
        internal const byte NAK = 0x15;

        private DateTime printingUntil = DateTime.MinValue;

        private bool nakSent;

        internal bool Printing
        {
            get
            {
                return DateTime.UtcNow < this.printingUntil;
            }
        }

        /// <summary>
        /// BCC of a frame: XOR of its data bytes and ETX.
        /// </summary>
        internal static byte Bcc(byte[] data)
        {
            byte bcc = ETX;
            foreach (byte b in data)
            {
                bcc ^= b;
            }
            return bcc;
        }

        internal static byte[] Frame(byte[] data)
        {
            byte[] frame = new byte[data.Length + 3];
            frame[0] = STX;
            Array.Copy(data, 0, frame, 1, data.Length);
            frame[data.Length + 1] = ETX;
            frame[data.Length + 2] = Bcc(data);
            return frame;
        }

        /// <summary>
        /// Returns the data of a well-formed frame, or null when its STX, ETX or BCC is wrong.
        /// </summary>
        internal static byte[] Unframe(byte[] frame)
        {
            if (frame.Length < 3 || frame[0] != STX || frame[frame.Length - 2] != ETX)
            {
                return null;
            }
            byte[] data = new byte[frame.Length - 3];
            Array.Copy(frame, 1, data, 0, data.Length);
            if (Array.IndexOf(data, ETX) >= 0 || Bcc(data) != frame[frame.Length - 1])
            {
                return null;
            }
            return data;
        }

        /// <summary>
        /// Takes one block from the line and returns what the printer sends back, one array for
        /// each answer it writes.
        /// </summary>
        internal List<byte[]> Receive(byte[] block, bool command)
        {
            List<byte[]> answers = new List<byte[]>();
            if (block.Length == 0 || (block.Length == 1 && (block[0] == ACK || block[0] == NAK)))
            {
                return answers;
            }
            bool framed = block[0] == STX;
            byte[] data = framed ? Unframe(block) : block;
            if (data == null)
            {
                this.nakSent = true;
                answers.Add(new byte[] { NAK });
                return answers;
            }
            if (!command)
            {
                DateTime from = this.Printing ? this.printingUntil : DateTime.UtcNow;
                this.printingUntil = from.AddMilliseconds(100.0 * data.Length);
            }
            byte[] response = new byte[data.Length + 3];
            response[0] = (byte)(this.Printing ? '1' : '0');
            response[1] = (byte)'0';
            response[2] = (byte)(this.nakSent ? '1' : '0');
            Array.Copy(data, 0, response, 3, data.Length);
            this.nakSent = false;
            answers.Add(new byte[] { ACK });
            answers.Add(framed ? Frame(response) : response);
            return answers;
        }
    }
}

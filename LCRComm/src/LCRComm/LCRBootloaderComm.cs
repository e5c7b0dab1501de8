/*
 * Sends framed messages to a bootloader device over a serial port and waits on background threads
 * for a CRC-checked acknowledgement or a fixed eight-byte ping reply. BootloaderSend prefixes the
 * text with a header byte and appends a CRC-32, then hands the frame to SerialPortSend.
 * SerialPortSend writes it only while CTS is asserted and, if a response is wanted, starts a timer
 * that resends on each tick until the retry limit and then gives up. Bytes from the port's
 * DataReceived event feed a state machine whose state lives in fields, so a frame split across
 * reads is still recognized. Whichever of a reply or the give-up claims _intAnswered first sets
 * SendStatus and releases _smpLCRCommunicationSend once. After a reply the parser then blocks on
 * _smpLCRCommunicationReceive, so the caller must read Message and SendStatus and then release
 * that semaphore before parsing resumes.
 */
using System;
using System.Collections.Generic;
using System.Text;
using System.IO.Ports;
using System.Threading;
using NLog;


namespace LCRComm
{
	/// <summary>
	/// LCR bootloader communication,
	/// Controls the sending and receiving of bootloader messages from the LCR.
	/// </summary>

	public class LCRBootloaderComm
	{
	#region Enum Type Definition

		//Serial Port State Machine Types
        private enum BOOTLOADER_PARSE_STATE
		{
            /// <summary>
            /// Idle state: a header byte starts an acknowledgement frame, the first ping byte 0x11
            /// starts a ping match, and any other byte is ignored.
            /// </summary>
            BPS_HEADER = 0,	
            BPS_ACK_COMMAND = 1,		//Parsing Response - command ID.			
			BPS_ACK_CODE = 2,			//Parsing Response - ack/error value.
            /// <summary>
            /// The four CRC states compare received bytes against byte0, byte1, byte2 and byte3 of
            /// the running CRC, in the order BootloaderSend appends them.
            /// </summary>
            BPS_CHECK_CRC_0 = 3,
            BPS_CHECK_CRC_1 = 4,
            BPS_CHECK_CRC_2 = 5,
            BPS_CHECK_CRC_3 = 6,
            /// <summary>
            /// State N means the first N ping bytes have matched. A header byte in any of these
            /// states abandons the ping match and starts an acknowledgement frame instead.
            /// </summary>
            BPS_PING_RESPONSE_1 = 7,
            BPS_PING_RESPONSE_2 = 8,
            BPS_PING_RESPONSE_3 = 9,
            BPS_PING_RESPONSE_4 = 10,
            BPS_PING_RESPONSE_5 = 11,
            BPS_PING_RESPONSE_6 = 12,
            BPS_PING_RESPONSE_7 = 13,
            BPS_PING_RESPONSE_8 = 14,
		};

        //Send Status
        public enum SERIAL_SEND_STATUS
        {
            /// <summary>
            /// Set by the parser just before it wakes the caller on a valid reply.
            /// </summary>
            SS_SUCCESS = 0,
            /// <summary>
            /// Set when a timer retransmission is not written; the timer keeps running, so a later
            /// reply or give-up overwrites it.
            /// </summary>
            SS_FAIL_SEND = 1,
            /// <summary>
            /// Set when the timer gives up without a reply having claimed the send.
            /// </summary>
            SS_FAIL_RETRIES = 2,
            /// <summary>
            /// Initial value, and the value restored after each completed reply.
            /// </summary>
            SS_FAIL = 3,
        }

    #endregion

    #region Constants

        /// <summary>
        /// Starts every outgoing frame and every acknowledgement frame, and lets the parser
        /// resynchronize when it shows up where a CRC byte was expected.
        /// </summary>
        private const byte BOOTLOADER_HEADER_BYTE = 0xa5;
        
        //Constants for the command protocol serial communication(if the header is changed we have to change it here)
        private const byte HEADER_BYTE = 0xa5;

        //Message ID for commands
        private const byte PING_COMMAND = 0x7f;

		//Message response
        private const byte PING_RESPONSE_1 = 0x11;
        /// <summary>
        /// A ping reply is these eight bytes in order, matched one per parse state; PING_RESPONSE_1
        /// is also appended to Message to mark a completed ping reply.
        /// </summary>
        private const byte PING_RESPONSE_2 = 0x33;
        private const byte PING_RESPONSE_3 = 0x55;
        private const byte PING_RESPONSE_4 = 0x77;
        private const byte PING_RESPONSE_5 = 0x99;
        private const byte PING_RESPONSE_6 = 0xbb;
        private const byte PING_RESPONSE_7 = 0xdd;
        private const byte PING_RESPONSE_8 = 0xff;

	#endregion

	#region Private Variables

        private NLog.Logger _log = NLog.LogManager.GetCurrentClassLogger();

        private string _strComPort = "";
        /// <summary>
        /// Built by the parser: an acknowledgement adds the command byte, a '|' and the code byte,
        /// so bytes 0x41 then 0x30 give "A|0". It is cleared once the caller has released
        /// _smpLCRCommunicationReceive.
        /// </summary>
        private string _strMessage = "";

        /// <summary>
        /// Read through SendStatus; only meaningful between the release of _smpLCRCommunicationSend
        /// and the caller's release of _smpLCRCommunicationReceive, since the parser resets it to
        /// SS_FAIL afterwards.
        /// </summary>
        private SERIAL_SEND_STATUS _intSendStatus = SERIAL_SEND_STATUS.SS_FAIL;

		private SerialPort _spt = new SerialPort();

        /// <summary>
        /// Set on each send and read by ValidMessageReceived, which closes the port after a valid
        /// reply when it is true.
        /// </summary>
        private bool _blnClosePort;
        private bool _blnRetry;
        private int _intRetries;            //connection retries
		private int _intRetryCount;			//retry counter
        private int _intTimeout;
        /// <summary>
        /// Running CRC-32 over the header, command and code bytes of the acknowledgement being
        /// parsed, restarted at each header byte.
        /// </summary>
        Crc32Calculator.DWORD _dwdCRCReceive = new Crc32Calculator.DWORD();
        /// <summary>
        /// Shift register for LCPByteChecksum; it starts at 0 and accumulates across calls.
        /// </summary>
        private ushort _intCRC;
        /// <summary>
        /// 0 while a send awaits its outcome, 1 once a reply or the timer's give-up has claimed it;
        /// SerialPortSend resets it for each send.
        /// </summary>
        private int _intAnswered;
        private Timer _tmrSend;             //timeout timer
        /// <summary>
        /// Kept between DataReceived events so a frame split across two reads continues where it
        /// stopped.
        /// </summary>
        private BOOTLOADER_PARSE_STATE _intParseState;
        private Crc32Calculator _clsCRC32;

		#endregion

	#region Public Variables

        /// <summary>
        /// Released once per awaited send, by either a valid reply or the timer's give-up; the
        /// caller waits on it for the outcome.
        /// </summary>
        public Semaphore _smpLCRCommunicationSend;
        /// <summary>
        /// After a valid reply the parser thread blocks on this until the caller releases it, so
        /// Message and SendStatus stay valid until then.
        /// </summary>
        public Semaphore _smpLCRCommunicationReceive;
        public SERIAL_SEND_STATUS SendStatus
        {
            get { return _intSendStatus; }
        }

        public string Message
        {
            get { return _strMessage; }
        }

        public string ComPort
        {
            get { return _strComPort;}
        }
		#endregion

	#region Class Constructor/Destructors

		/// <summary>
		/// Sets 5 retries and a 1000 ms default period, and configures 115200 baud, 8 data bits, no
		/// parity, one stop bit and RTS/CTS handshaking. Both semaphores start at count 0 with a
		/// maximum of 1, so the first WaitOne blocks until a release, and a release while the count
		/// is already 1 throws. Exceptions are logged and not rethrown.
		/// </summary>
		public LCRBootloaderComm(string strPort)
		{
			try
			{
                _log.Debug("START: LCRBootloaderComm");

                //init vars
                _intRetries = 5;
                // Milliseconds, because it is passed to Timer as both due time and period.
                _intTimeout = 1000;

                _spt = new SerialPort(strPort, 115200, Parity.None, 8, StopBits.One);
                _spt.DtrEnable = true;
                _spt.RtsEnable = true;
                _spt.Handshake = Handshake.RequestToSend;
                // The handler runs on a thread other than the caller's, so parsing and semaphore
                // releases happen there.
                _spt.DataReceived += new SerialDataReceivedEventHandler(_spt_DataReceived);
                _smpLCRCommunicationSend = new Semaphore(0, 1);
                _smpLCRCommunicationReceive = new Semaphore(0, 1);
			}
			catch(Exception ex)
			{
                _log.ErrorException(ex.Message, ex);
			}
            finally
            {
                _log.Debug("END: LCRBootloaderComm");
            }
		}

		~LCRBootloaderComm()
		{
		}

        public void Dispose()
        {
        }
		
		#endregion

	#region Public Methods

        /// <summary>
        /// Timer callback, run on a thread-pool thread once per period while a response is awaited.
        /// The state object is the frame passed when the timer was created, so each retry resends
        /// the same bytes.
        /// </summary>
        public void SerialCommunicationTimer(Object objState)
        {
            byte[] bytMessage;
            try
            {
                _log.Debug("START: SerialCommunicationTimer");
                // Because of short-circuit evaluation the count is not incremented when retries
                // are off, and the first tick gives up. With retries on and _intRetries at 5,
                // ticks 1 to 5 raise the count to 1..5 and resend; tick 6 raises it to 6, which
                // exceeds 5, so it gives up. With the default period that is 6000 ms after the
                // first write.
                if ((!_blnRetry) || (++_intRetryCount > _intRetries))
                {
                    // Stops further ticks before disposing, so no resend or give-up follows this
                    // one.
                    _tmrSend.Change(Timeout.Infinite, Timeout.Infinite);
                    _tmrSend.Dispose();
                    _tmrSend = null;
                    // Only the first of a reply and this tick to claim _intAnswered releases the
                    // caller, so a reply that comes after the give-up releases nobody a second
                    // time.
                    if (Interlocked.CompareExchange(ref _intAnswered, 1, 0) == 0)
                    {
                        _intSendStatus = SERIAL_SEND_STATUS.SS_FAIL_RETRIES;
                        _smpLCRCommunicationSend.Release();
                    }

                }
                else
                {
                    bytMessage = (byte[])objState;
                    if (!SerialPortSend(bytMessage))
                    {
                        _intSendStatus = SERIAL_SEND_STATUS.SS_FAIL_SEND;
                    }
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: SerialCommunicationTimer");
            }
        }

        private void _spt_DataReceived(Object sender, SerialDataReceivedEventArgs e)
        {
            // Reads exactly the bytes buffered when the event fired; anything arriving later is
            // handled by a later event.
            byte[] bytRead = null;
            string strMessage="";

            try
            {
                _log.Debug("START: _spt_DataReceived");
                bytRead = new byte[_spt.BytesToRead];
                _spt.Read(bytRead, 0, bytRead.Length);

                for(int intI=0; intI<bytRead.Length;intI++)
                {
                    // Logs the bytes as two-digit hex separated by spaces, for example "A5 41 30
                    // ".
                    strMessage+=String.Format("{0:X2} ", bytRead[intI]);
                }
                _log.Debug("LCRLoader, _spt_DataReceived: " + strMessage);
                BootloaderProcessMessage(bytRead);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: _spt_DataReceived");
            }
        }

        /// <summary>
        /// Closes the port first, so calling this on an open port reopens it. Open failures are
        /// only logged, so callers find out when a later write fails.
        /// </summary>
        public void SerialPortOpen()
        {
            try
            {
                _log.Debug("START: SerialPortOpen");
                if (_spt != null)
                {
                    SerialPortClose();
                    _spt.Open();
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: SerialPortOpen");
            }
        }

        public void SerialPortClose()
        {
            try
            {
                _log.Debug("START: SerialPortClose");
                if ((_spt != null) && (_spt.IsOpen))
                {
                    _spt.Close();
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: SerialPortClose");
            }
        }

        /// <summary>
        /// Public entry for sending a ready-made frame. Returns true once the first write succeeds;
        /// the reply or the give-up is reported later through SendStatus and
        /// _smpLCRCommunicationSend.
        /// </summary>
        public bool SerialPortSend(byte[] bytMessage, int intTimeoutOverride, bool blnWaitForResponse, bool blnRetry, bool blnClosePort)
        {

            try
            {
                _log.Debug("START: SerialPortSend - byte");

                _blnRetry = blnRetry;
                _blnClosePort = blnClosePort;
                // Reset before the write so that the reply to this send, or its give-up, can claim
                // the send.
                _intAnswered = 0;

                if (!_spt.IsOpen)
                {
                    SerialPortOpen();
                }
                
                // The first transmission happens here; the timer only handles resends and the
                // give-up.
                if (!SerialPortSend(bytMessage))
                {
                    // No timer is started on this path, so nothing releases
                    // _smpLCRCommunicationSend for this send.
                    return false;
                }

                if (blnWaitForResponse)
                {
                    if (blnRetry)
                    {
                        // The count is only reset for retried sends; when retries are off the
                        // timer never reads or changes it.
                        _intRetryCount = 0;
                    }

                    // A positive override serves as both the first delay and the resend period;
                    // zero or a negative value falls back to _intTimeout.
                    if (intTimeoutOverride > 0)
                    {
                        //if we are expecting more than a single character back in the response, we need to extend the timeout value, can do that with an override.
                        _tmrSend = new Timer(SerialCommunicationTimer, bytMessage, intTimeoutOverride, intTimeoutOverride);
                    }
                    else
                    {
                        _tmrSend = new Timer(SerialCommunicationTimer, bytMessage, _intTimeout, _intTimeout);
                    }

                }
                else if (blnClosePort)
                {
                    // The port is closed here only when no response is awaited; when one is,
                    // ValidMessageReceived closes it after the reply.
                    SerialPortClose();
                }

                return true;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: SerialPortSend - byte");
            }

            // Reached only after an exception has been logged.
            return false;

        }

        /// <summary>
        /// Writes only while the device asserts CTS; otherwise it returns false without writing
        /// anything.
        /// </summary>
        private bool SerialPortSend(byte[] bytMessage)
        {
            try
            {
                _log.Debug("START: SerialPortSend");

                _log.Debug("CTS Holding flag " + _spt.CtsHolding);
                if (_spt.CtsHolding)
                {
                    _spt.Write(bytMessage, 0, bytMessage.Length);
                    return true;
                }

                return false;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: SerialPortSend");
            }
            return false;
        }

        /// <summary>
        /// Builds a frame of header, text and four CRC bytes and sends it through the public
        /// SerialPortSend, returning its result. For "AB" the frame is 7 bytes: 0xa5, 'A', 'B',
        /// then CRC bytes byte0 to byte3.
        /// </summary>
        public bool BootloaderSend(string strMessage, int intTimeoutOverride, bool blnWaitForResponse, bool blnRetry, bool blnClosePort)
        {
            bool blnRet = false;
            byte[] bytMessage = null;
            int intCount = 0;
            Crc32Calculator.DWORD dwdCRC;
            Crc32Calculator clsCRC = null;

            try
            {
                _log.Debug("START: BootloaderSend");

                // Sets the speed again before each frame, so it goes out at 115200 whatever
                // BaudRate held before.
                _spt.BaudRate = 115200;
                dwdCRC = new Crc32Calculator.DWORD();
                clsCRC = new Crc32Calculator();

                intCount = strMessage.Length;
                bytMessage = new byte[intCount + 5];
                bytMessage[0] = BOOTLOADER_HEADER_BYTE;
                // Code page 28591 encodes each character up to U+00FF as one byte of the same
                // value, so the byte count equals strMessage.Length, which the array size relies
                // on.
                ASCIIEncoding.GetEncoding(28591).GetBytes(strMessage).CopyTo(bytMessage, 1);
                dwdCRC = clsCRC.Init_CRC32(dwdCRC);
                // The CRC covers everything but the last four bytes, that is the header and the
                // text, 3 bytes for "AB".
                dwdCRC = clsCRC.CALCC32(dwdCRC, bytMessage, 0, bytMessage.Length - 4);
                bytMessage[intCount + 1] = dwdCRC.byte0;
                bytMessage[intCount + 2] = dwdCRC.byte1;
                bytMessage[intCount + 3] = dwdCRC.byte2;
                bytMessage[intCount + 4] = dwdCRC.byte3;

                blnRet = SerialPortSend(bytMessage, intTimeoutOverride, blnWaitForResponse, blnRetry, blnClosePort);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: BootloaderSend");
            }

            return blnRet;
        }

        /// <summary>
        /// Parses bootloader response data from the LCR.
        /// </summary>
        /// <param name="bytMessage">Serial data from the LCR</param>
        private void BootloaderProcessMessage(byte[] bytMessage)
        {
            char chrTemp;
            int intI = 0;

            try
            {
                _log.Debug("START: BootloaderProcessMessage");
                
                // Created on first use and reused for every later frame.
                if (_clsCRC32 == null)
                {
                    _clsCRC32 = new Crc32Calculator();
                }

                for (intI = 0; intI < bytMessage.Length; intI++)
                {
                    // Convert.ToChar keeps the byte's value, so comparisons against the byte
                    // constants compare the same numbers.
                    chrTemp = Convert.ToChar(bytMessage[intI]);
                    switch (_intParseState)
                    {
                        case BOOTLOADER_PARSE_STATE.BPS_HEADER:
                            if (chrTemp == BOOTLOADER_HEADER_BYTE)
                            {
                                // The header byte is part of the checked data, matching
                                // BootloaderSend, which includes it in the outgoing CRC.
                                _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                            }
                            else if (chrTemp == PING_RESPONSE_1)
                            {
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_1;
                            }
                            break;
                        case BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND:
                            _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                            // The command byte and a separator go into Message; the code byte
                            // follows in the next state.
                            _strMessage = _strMessage+chrTemp+"|";
                            _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_CODE;
                            break;
                        case BOOTLOADER_PARSE_STATE.BPS_ACK_CODE:
                            _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                            _strMessage = _strMessage + chrTemp;
                            _intParseState = BOOTLOADER_PARSE_STATE.BPS_CHECK_CRC_0;
                            break;
                        // On a mismatch that is not a header byte the state does not change; a
                        // header byte clears Message and restarts the frame with a fresh CRC.
                        case BOOTLOADER_PARSE_STATE.BPS_CHECK_CRC_0:
                            if (chrTemp == _dwdCRCReceive.byte0)
                            {
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_CHECK_CRC_1;
                            }
                            else if (chrTemp == BOOTLOADER_HEADER_BYTE)
                            {
                                _strMessage = "";
                                _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                            }
                            break;
                        case BOOTLOADER_PARSE_STATE.BPS_CHECK_CRC_1:
                            if (chrTemp == _dwdCRCReceive.byte1)
                            {
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_CHECK_CRC_2;
                            }
                            else if (chrTemp == BOOTLOADER_HEADER_BYTE)
                            {
                                _strMessage = "";
                                _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                            }
                            break;

                        case BOOTLOADER_PARSE_STATE.BPS_CHECK_CRC_2:
                            if (chrTemp == _dwdCRCReceive.byte2)
                            {
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_CHECK_CRC_3;
                            }
                            else if (chrTemp == BOOTLOADER_HEADER_BYTE)
                            {
                                _strMessage = "";
                                _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                            }
                            break;
                        case BOOTLOADER_PARSE_STATE.BPS_CHECK_CRC_3:
                            if (chrTemp == _dwdCRCReceive.byte3)
                            {
                                // Stops the timer, and closes the port if requested, before the
                                // caller is woken.
                                ValidMessageReceived();
                                if (Interlocked.CompareExchange(ref _intAnswered, 1, 0) == 0)
                                {
                                    _intSendStatus = SERIAL_SEND_STATUS.SS_SUCCESS;
                                    _smpLCRCommunicationSend.Release();
                                    // Blocks this receive thread until the caller signals it has
                                    // read Message and SendStatus; no further bytes are parsed
                                    // until then.
                                    _smpLCRCommunicationReceive.WaitOne();
                                }
                                // Runs after the caller's release, or at once when the timer
                                // already gave up, in which case the reply is dropped without
                                // anyone seeing it.
                                _strMessage = "";
                                _intSendStatus = SERIAL_SEND_STATUS.SS_FAIL;
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_HEADER;
                            }
                            else if (chrTemp == BOOTLOADER_HEADER_BYTE)
                            {
                                _strMessage = "";
                                _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                            }
                            break;
                        case BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_1:
                            if (chrTemp == BOOTLOADER_HEADER_BYTE)
                            {
                                _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                            }
                            else if(chrTemp == PING_RESPONSE_2)
                            {
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_2;
                            }
                            break;
                        case BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_2:
                            if (chrTemp == BOOTLOADER_HEADER_BYTE)
                            {
                                _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                            }
                            else if (chrTemp == PING_RESPONSE_3)
                            {
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_3;
                            }
                            break;
                        case BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_3:
                            if (chrTemp == BOOTLOADER_HEADER_BYTE)
                            {
                                _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                            }
                            else if (chrTemp == PING_RESPONSE_4)
                            {
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_4;
                            }
                            break;
                        case BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_4:
                            if (chrTemp == BOOTLOADER_HEADER_BYTE)
                            {
                                _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                            }
                            else if (chrTemp == PING_RESPONSE_5)
                            {
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_5;
                            }
                            break;
                        case BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_5:
                            if (chrTemp == BOOTLOADER_HEADER_BYTE)
                            {
                                _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                            }
                            else if (chrTemp == PING_RESPONSE_6)
                            {
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_6;
                            }
                            break;
                        case BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_6:
                            if (chrTemp == BOOTLOADER_HEADER_BYTE)
                            {
                                _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                            }
                            else if (chrTemp == PING_RESPONSE_7)
                            {
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_7;
                            }
                            break;
                        case BOOTLOADER_PARSE_STATE.BPS_PING_RESPONSE_7:
                            if (chrTemp == BOOTLOADER_HEADER_BYTE)
                            {
                                _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                            }
                            else if (chrTemp == PING_RESPONSE_8)
                            {
                                ValidMessageReceived();
                                // Marks a ping reply in Message with the 0x11 character; the reply
                                // carries no CRC, so nothing else is checked.
                                _strMessage = _strMessage + Convert.ToChar(PING_RESPONSE_1);
                                // As with an acknowledgement, success is set before the caller is
                                // woken, unless the timer gave up first.
                                if (Interlocked.CompareExchange(ref _intAnswered, 1, 0) == 0)
                                {
                                    _intSendStatus = SERIAL_SEND_STATUS.SS_SUCCESS;
                                    _smpLCRCommunicationSend.Release();
                                    _smpLCRCommunicationReceive.WaitOne();
                                }
                                _strMessage = "";
                                _intSendStatus = SERIAL_SEND_STATUS.SS_FAIL;
                                _intParseState = BOOTLOADER_PARSE_STATE.BPS_HEADER;
                            }
                            break;

                        // For any state without its own case, a header byte starts a new
                        // acknowledgement frame and clears Message; other bytes are ignored.
                        default:
                                if (chrTemp == BOOTLOADER_HEADER_BYTE)
                                {
                                    _dwdCRCReceive = _clsCRC32.Init_CRC32(_dwdCRCReceive);
                                    _dwdCRCReceive = _clsCRC32.UpdateCrc(chrTemp, _dwdCRCReceive);
                                    _intParseState = BOOTLOADER_PARSE_STATE.BPS_ACK_COMMAND;
                                    _strMessage = "";
                                }
                                break;
                    }
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: BootloaderProcessMessage");
            }
        }

		/// <summary>
		/// Process byte to update the LCP Checksum
		/// </summary>
		/// <param name="byt">Serial Port Byte</param>
		public void LCPByteChecksum(byte byt)
		{
			// CRC-16 with polynomial 0x1021, shifting the byte's bits in most significant first.
			// Starting from 0, byte 0x01 shifts in seven zeros and then a one, giving 0x0001 with
			// no XOR because bit 15 was never set.
			bool blnBit15Set = false;

			try
			{
				_log.Debug("START: LCPByteChecksum");

				for( int i = 7; i >= 0; i--)
				{
					// Bit 15 is saved before the shift because the ushort assignment drops it.
					blnBit15Set = ((_intCRC & 0x8000) != 0);

					_intCRC <<= 1;
					// Bit i of the byte enters at bit 0, so i from 7 down to 0 feeds the byte most
					// significant bit first.
					_intCRC |= (ushort)((byt >> i) & 1);

					if(blnBit15Set)
						_intCRC ^= 0x1021;
				}
			}
			catch(Exception ex)
			{
                _log.ErrorException(ex.Message, ex);
			}
            finally
            {
                _log.Debug("END: LCPByteChecksum");
            }
		}

        /// <summary>
        /// Called when we receive a successful response
        /// </summary>
        public void ValidMessageReceived()
        {
            try
            {
                _log.Debug("START: ValidMessageReceived");

                // Stops and discards the timer so no resend or give-up tick follows a valid reply.
                if (_tmrSend != null)
                {
                    _tmrSend.Change(Timeout.Infinite, Timeout.Infinite);
                    _tmrSend.Dispose();
                    _tmrSend = null;
                }

                // Uses the close flag of the current send, set in SerialPortSend.
                if (_blnClosePort)
                {
                    SerialPortClose();
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: ValidMessageReceived");
            }
        }
	#endregion
	}
}

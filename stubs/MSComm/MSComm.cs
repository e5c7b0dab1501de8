// Stands in for the MSComm ActiveX control (MSCOMM32.OCX through its AxMSCommLib wrapper) and the
// MSCommLib constants: the members the code uses, over System.IO.Ports.SerialPort. CommPort n opens
// the device named by the environment variable MSCOMM_COM<n> if set, else COM<n> on Windows and
// /dev/ttyS<n-1> elsewhere. Received text raises OnComm (comEvReceive) on the form's thread once
// RThreshold characters wait, as the control does. A pseudo-terminal (the meter stand-in of
// stubs/meter) has no modem lines, which Mono's SerialPort insists on setting; such a device is opened
// and read directly instead.
using System;
using System.ComponentModel;
using System.IO.Ports;
using System.Runtime.InteropServices;
using System.Text;
using System.Windows.Forms;

namespace MSCommLib
{
    public enum OnCommConstants : short
    {
        comEvSend = 1, comEvReceive = 2, comEvCTS = 3, comEvDSR = 4, comEvCD = 5, comEvRing = 6, comEvEOF = 7
    }

    public enum CommEventConstants : short
    {
        comEventBreak = 1001, comEventFrame = 1004, comEventOverrun = 1006, comEventRxOver = 1008,
        comEventRxParity = 1009, comEventTxFull = 1010, comEventDCB = 1011
    }
}

namespace AxMSCommLib
{
    public class AxMSComm : Control, ISupportInitialize
    {
        // Text mode converts with the ANSI code page (1252), which VB's Asc maps back to the bytes.
        static readonly Encoding Ansi = Encoding.GetEncoding(1252);
        readonly SerialPort port = new SerialPort();
        readonly Timer poll = new Timer { Interval = 10 };
        string pending = "";
        int pty = -1;

        [DllImport("libc", SetLastError = true)] static extern int open(string path, int flags);
        [DllImport("libc", SetLastError = true)] static extern int read(int fd, byte[] buf, IntPtr count);
        [DllImport("libc", SetLastError = true)] static extern int write(int fd, byte[] buf, IntPtr count);
        [DllImport("libc")] static extern int close(int fd);
        const int O_RDWR = 2, O_NOCTTY = 0x100, O_NONBLOCK = 0x800;

        public event EventHandler OnComm;

        public AxMSComm()
        {
            Visible = false;
            port.Encoding = Ansi;
            poll.Tick += Poll;
            Settings = "9600,N,8,1";
        }

        public AxHost.State OcxState { get; set; }
        public short CommPort { get; set; } = 1;
        public short RThreshold { get; set; }
        public short CommEvent { get; private set; }

        public string Settings
        {
            get => $"{port.BaudRate},{"NOEMS"[(int)port.Parity]},{port.DataBits},{(port.StopBits == StopBits.OnePointFive ? "1.5" : ((int)port.StopBits).ToString())}";
            set
            {
                var p = value.Split(',');
                port.BaudRate = int.Parse(p[0].Trim());
                port.Parity = (Parity)"NOEMS".IndexOf(char.ToUpperInvariant(p[1].Trim()[0]));
                port.DataBits = int.Parse(p[2].Trim());
                port.StopBits = p[3].Trim() == "1.5" ? StopBits.OnePointFive : (StopBits)int.Parse(p[3].Trim());
            }
        }

        public bool PortOpen
        {
            get => port.IsOpen || pty >= 0;
            set
            {
                if (value == PortOpen) return;
                if (value)
                {
                    port.PortName = Environment.GetEnvironmentVariable("MSCOMM_COM" + CommPort)
                        ?? (Environment.OSVersion.Platform == PlatformID.Win32NT ? "COM" + CommPort : "/dev/ttyS" + (CommPort - 1));
                    try
                    {
                        port.Open();
                    }
                    catch (System.IO.IOException) when (Environment.OSVersion.Platform == PlatformID.Unix)
                    {
                        pty = open(port.PortName, O_RDWR | O_NOCTTY | O_NONBLOCK);
                        if (pty < 0) throw;
                    }
                    pending = "";
                    poll.Start();
                }
                else
                {
                    poll.Stop();
                    if (pty >= 0) { close(pty); pty = -1; }
                    else port.Close();
                }
            }
        }

        // Text mode with InputLen 0: everything received so far, then the buffer is empty.
        public object Input
        {
            get
            {
                Fill();
                var s = pending;
                pending = "";
                return s;
            }
        }

        // The characters waiting to be read; setting 0 empties the receive buffer.
        public short InBufferCount
        {
            get { Fill(); return (short)pending.Length; }
            set { if (value == 0) { Fill(); pending = ""; } }
        }

        public object Output
        {
            set
            {
                var b = value as byte[] ?? Ansi.GetBytes(Convert.ToString(value));
                if (pty >= 0) write(pty, b, (IntPtr)b.Length);
                else port.Write(b, 0, b.Length);
            }
        }

        void Fill()
        {
            if (pty >= 0)
            {
                var buf = new byte[4096];
                int n;
                while ((n = read(pty, buf, (IntPtr)buf.Length)) > 0) pending += Ansi.GetString(buf, 0, n);
            }
            else if (port.IsOpen && port.BytesToRead > 0) pending += port.ReadExisting();
        }

        void Poll(object sender, EventArgs e)
        {
            if (!PortOpen) return;
            int before = pending.Length;
            Fill();
            if (RThreshold > 0 && pending.Length >= RThreshold && pending.Length > before)
            {
                CommEvent = (short)MSCommLib.OnCommConstants.comEvReceive;
                OnComm?.Invoke(this, EventArgs.Empty);
            }
        }

        public void BeginInit() { }
        public void EndInit() { }

        protected override void Dispose(bool disposing)
        {
            if (disposing) { poll.Dispose(); if (pty >= 0) { close(pty); pty = -1; } port.Dispose(); }
            base.Dispose(disposing);
        }
    }
}

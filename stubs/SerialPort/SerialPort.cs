// Stands in for System.IO.Ports.SerialPort where Mono's falls short: Mono's SerialPort never raises
// DataReceived (nothing in it calls the handlers). This is Mono's SerialPort with that event raised
// as .NET raises it: on a worker thread, each time received bytes wait to be read. It is compiled
// into the assemblies whose code waits on DataReceived (LCRComm, OldLoader), where it takes the
// place of the framework's class.
extern alias mono;

using System.Reflection;
using System.Threading;

namespace System.IO.Ports
{
    internal class SerialPort : mono::System.IO.Ports.SerialPort
    {
        private Thread _thdReceive;

        public SerialPort()
        {
        }

        public SerialPort(string portName, int baudRate, Parity parity, int dataBits, StopBits stopBits)
            : base(portName, baudRate, parity, dataBits, stopBits)
        {
        }

        public new event SerialDataReceivedEventHandler DataReceived;

        public new void Open()
        {
            base.Open();
            _thdReceive = new Thread(ReceiveWatch);
            _thdReceive.IsBackground = true;
            _thdReceive.Start();
        }

        public new void Close()
        {
            _thdReceive = null;
            base.Close();
        }

        private void ReceiveWatch()
        {
            SerialDataReceivedEventArgs args = (SerialDataReceivedEventArgs)Activator.CreateInstance(
                typeof(SerialDataReceivedEventArgs), BindingFlags.Instance | BindingFlags.NonPublic, null,
                new object[] { SerialData.Chars }, null);

            try
            {
                // Ends when the port is closed (or closed and opened again, which starts another).
                while (_thdReceive == Thread.CurrentThread && IsOpen)
                {
                    if (BytesToRead > 0 && DataReceived != null)
                        DataReceived(this, args);
                    else
                        Thread.Sleep(5);
                }
            }
            catch (InvalidOperationException)
            {
                // closed while looking
            }
            catch (IOException)
            {
            }
        }
    }
}

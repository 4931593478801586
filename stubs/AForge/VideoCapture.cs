// Stand-in for AForge.NET's video capture (AForge.Video and AForge.Video.DirectShow; a camera
// device, not served): the members the program calls. This machine has no camera, so the device
// dialog lists none and can only be cancelled, and a device never delivers a frame.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace AForge.Video
{
    public delegate void NewFrameEventHandler(object sender, NewFrameEventArgs eventArgs);

    public class NewFrameEventArgs : EventArgs
    {
        public NewFrameEventArgs(Bitmap frame)
        {
            Frame = frame;
        }

        public Bitmap Frame { get; }
    }
}

namespace AForge.Video.DirectShow
{
    public class VideoCaptureDevice
    {
        public event NewFrameEventHandler NewFrame;

        /// <summary>There is no camera to start: no frame ever arrives.</summary>
        public void Start()
        {
        }

        public void Stop()
        {
        }

        /// <summary>With no camera the capture never runs.</summary>
        public bool IsRunning => false;

        protected virtual void OnNewFrame(Bitmap frame)
        {
            NewFrame?.Invoke(this, new NewFrameEventArgs(frame));
        }
    }

    /// <summary>The device picker: it lists no device, so OK stays disabled and it closes with Cancel.</summary>
    public class VideoCaptureDeviceForm : Form
    {
        public VideoCaptureDeviceForm()
        {
            Text = "Open local video capture device";
            FormBorderStyle = FormBorderStyle.FixedDialog;
            MaximizeBox = false;
            MinimizeBox = false;
            StartPosition = FormStartPosition.CenterParent;
            ClientSize = new Size(320, 110);
            var devices = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList, Enabled = false, Location = new Point(12, 30), Width = 296 };
            var label = new Label { Text = "No local video capture devices", AutoSize = true, Location = new Point(12, 10) };
            var ok = new Button { Text = "OK", DialogResult = DialogResult.OK, Enabled = false, Location = new Point(152, 72) };
            var cancel = new Button { Text = "Cancel", DialogResult = DialogResult.Cancel, Location = new Point(233, 72) };
            Controls.AddRange(new Control[] { label, devices, ok, cancel });
            AcceptButton = ok;
            CancelButton = cancel;
        }

        /// <summary>The chosen device; none can be chosen here.</summary>
        public VideoCaptureDevice VideoDevice { get; private set; }
    }
}

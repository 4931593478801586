// Stand-in for IDAutomation's Windows Forms linear barcode control (not served): the members the
// program's designers and code use. It draws the Code 128 symbol of DataToEncode, encoded by
// ZXing.Net, with GDI+.
using System;
using System.Drawing;
using System.Windows.Forms;
using ZXing.OneD;

namespace IDAutomation.Windows.Forms.LinearBarCode
{
    public enum Code128CharacterSets { Auto = 0 }
    public enum Resolutions { Screen = 0 }
    public enum RotationAngles { No_Rotation = 0 }
    public enum HRTextPositions { Below = 1 }
    public enum Symbologies { CODE128 = 3 }

    public class Barcode : Control
    {
        private string _data = "";
        private float _xDimensionCM = 0.03f;

        public string DataToEncode
        {
            get { return _data; }
            set { _data = value ?? ""; Refit(); Invalidate(); }
        }

        public bool ApplyTilde { get; set; }
        public float BarHeightCM { get; set; } = 1f;
        public short BearerBarHorizontal { get; set; }
        public short BearerBarVertical { get; set; }
        public string CaptionAbove { get; set; } = "";
        public string CaptionBelow { get; set; } = "";
        public StringAlignment CaptionBottomAlignment { get; set; } = StringAlignment.Center;
        public Color CaptionBottomColor { get; set; } = Color.Black;
        public float CaptionBottomSpace { get; set; } = 0.1f;
        public Font CaptionFontAbove { get; set; }
        public Font CaptionFontBelow { get; set; }
        public StringAlignment CaptionTopAlignment { get; set; } = StringAlignment.Center;
        public Color CaptionTopColor { get; set; } = Color.Black;
        public float CaptionTopSpace { get; set; } = 0.1f;
        public short CharacterGrouping { get; set; }
        public bool CheckCharacter { get; set; }
        public bool CheckCharacterInText { get; set; }
        public string CODABARStartChar { get; set; } = "A";
        public string CODABARStopChar { get; set; } = "B";
        public Code128CharacterSets Code128Set { get; set; }
        public bool DoPaint { get; set; } = true;
        public bool FitControlToBarcode { get; set; }
        public float LeftMarginCM { get; set; } = 0.2f;
        public float NarrowToWideRatio { get; set; } = 2f;
        public bool OneBitPerPixelImage { get; set; }
        public float PostnetHeightShort { get; set; }
        public float PostnetHeightTall { get; set; }
        public float PostnetSpacing { get; set; }
        public Resolutions Resolution { get; set; }
        public float ResolutionCustomDPI { get; set; } = 96f;
        public string ResolutionPrinterToUse { get; set; } = "";
        public RotationAngles RotationAngle { get; set; }
        public bool ShowText { get; set; } = true;
        public HRTextPositions ShowTextLocation { get; set; } = HRTextPositions.Below;
        public float SuppSeparationCM { get; set; }
        public Symbologies SymbologyID { get; set; } = Symbologies.CODE128;
        public Color TextFontColor { get; set; } = Color.Black;
        public float TextMarginCM { get; set; } = 0.1f;
        public float TopMarginCM { get; set; } = 0.2f;
        public string UPCESystem { get; set; } = "1";
        public float WhiteBarIncrease { get; set; }

        /// <summary>Width of the narrowest bar.</summary>
        public float XDimensionCM
        {
            get { return _xDimensionCM; }
            set { _xDimensionCM = value; }
        }

        /// <summary>XDimensionCM in thousandths of an inch.</summary>
        public float XDimensionMILS
        {
            get { return _xDimensionCM / 0.00254f; }
            set { _xDimensionCM = value * 0.00254f; }
        }

        /// <summary>The symbol as an image, drawn at the screen resolution.</summary>
        public Image IndependentEMF
        {
            get { return Draw(); }
        }

        private int Pixels(float cm)
        {
            return (int)Math.Round(cm / 2.54f * 96f);
        }

        /// <summary>Draws margins, bars (one ZXing module each) and the text below when ShowText is set.</summary>
        private Bitmap Draw()
        {
            bool[] modules = _data.Length == 0 ? new bool[0] : new Code128Writer().encode(_data);
            int module = Math.Max(1, Pixels(_xDimensionCM));
            int left = Pixels(LeftMarginCM), top = Pixels(TopMarginCM), barHeight = Math.Max(1, Pixels(BarHeightCM));
            Font textFont = Font;
            int textHeight = ShowText ? Pixels(TextMarginCM) + textFont.Height : 0;
            var image = new Bitmap(Math.Max(1, left * 2 + modules.Length * module), Math.Max(1, top * 2 + barHeight + textHeight));
            using (var g = Graphics.FromImage(image))
            {
                g.Clear(Color.White);
                for (int i = 0; i < modules.Length; i++)
                {
                    if (modules[i]) g.FillRectangle(Brushes.Black, left + i * module, top, module, barHeight);
                }
                if (ShowText)
                {
                    using (var brush = new SolidBrush(TextFontColor))
                    using (var format = new StringFormat { Alignment = StringAlignment.Center })
                    {
                        g.DrawString(_data, textFont, brush, new RectangleF(0, top + barHeight + Pixels(TextMarginCM), image.Width, textFont.Height), format);
                    }
                }
            }
            return image;
        }

        private void Refit()
        {
            if (!FitControlToBarcode) return;
            using (var image = Draw()) Size = image.Size;
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (!DoPaint) return;
            Bitmap image;
            try { image = Draw(); }
            catch (ArgumentException) { return; } // text Code 128 cannot encode: nothing to draw
            using (image) e.Graphics.DrawImage(image, 0, 0);
        }
    }
}

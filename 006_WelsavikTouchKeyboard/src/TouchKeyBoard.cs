namespace Welsavik.TouchKeyboard
{
    using System;
    using System.Collections.Generic;
    using System.Drawing;
    using System.Windows.Forms;

    /// <summary>
    /// An on-screen keyboard. Its keys take no focus, so each one goes to the control that has
    /// the focus on the form: text is written into a text box, other keys are sent with SendKeys.
    /// </summary>
    public class TouchKeyBoard : UserControl
    {
        private const float BlockGap = 0.5f;

        private readonly List<List<IRow>> _Blocks = new List<List<IRow>>();
        private readonly List<KeyButton> _Buttons = new List<KeyButton>();
        private IKeyboard.KBType _KeyBoardType;
        private bool _CapsLock;
        private bool _Shift;
        private bool _NumLock = true;
        private Control _LastTarget;

        public TouchKeyBoard()
        {
            Size = new Size(900, 300);
            KeyBoardType = IKeyboard.KBType.All;
        }

        /// <summary>
        /// Gets or sets the key blocks shown; setting it lays the keys out again.
        /// </summary>
        public IKeyboard.KBType KeyBoardType
        {
            get { return _KeyBoardType; }
            set
            {
                _KeyBoardType = value;
                _Blocks.Clear();
                if (value != IKeyboard.KBType.Numeric)
                    _Blocks.Add(StandardRows());
                if (value != IKeyboard.KBType.Standard)
                    _Blocks.Add(NumericRows());
                foreach (KeyButton b in _Buttons)
                    b.Dispose();
                _Buttons.Clear();
                foreach (List<IRow> block in _Blocks)
                    foreach (IRow row in block)
                        foreach (IKey key in row.Keys)
                        {
                            KeyButton b = new KeyButton(key);
                            b.Click += Key_Click;
                            _Buttons.Add(b);
                            Controls.Add(b);
                        }
                LayoutKeys();
                RefreshCaptions();
            }
        }

        /// <summary>
        /// Turns Caps Lock on or off, whatever IKeyboard.AllowChangeCapsLock says.
        /// </summary>
        public void setCapsLock(bool value)
        {
            _CapsLock = value;
            RefreshCaptions();
        }

        protected override void OnResize(EventArgs e)
        {
            base.OnResize(e);
            LayoutKeys();
        }

        private static List<IRow> StandardRows()
        {
            return new List<IRow>
            {
                Row(Chars("1!", "2\"", "3#", "4$", "5%", "6&", "7/", "8(", "9)", "0=", "'?", "¿¡"), new IKey("Retroceso", "{BACKSPACE}", 2)),
                Row(new IKey("Tab", "{TAB}", 2), Chars("q", "w", "e", "r", "t", "y", "u", "i", "o", "p", "+*", "@")),
                Row(new IKey("Bloq Mayús", "CAPS", 1.75f), Chars("a", "s", "d", "f", "g", "h", "j", "k", "l", "ñ"), new IKey("Enter", "{ENTER}", 2.25f)),
                Row(new IKey("Shift", "SHIFT", 2.25f), Chars("z", "x", "c", "v", "b", "n", "m", ",;", ".:", "-_"), new IKey("Shift", "SHIFT", 1.75f)),
                Row(new IKey("Esc", "ESC", 2), new IKey("", " ", 12)),
            };
        }

        private static List<IRow> NumericRows()
        {
            IKey zero = new IKey("Ins", "0", "{INSERT}", true);
            zero.AdditionalWidth = 2;
            return new List<IRow>
            {
                Row(new IKey("Bloq Num", "NUMLOCK", 1), new IKey("/"), new IKey("*"), new IKey("-")),
                Row(new IKey("Inicio", "7", "{HOME}", true), new IKey("↑", "8", "{UP}", true), new IKey("RePág", "9", "{PGUP}", true), new IKey("+")),
                Row(new IKey("←", "4", "{LEFT}", true), new IKey("", "5", "", true), new IKey("→", "6", "{RIGHT}", true)),
                Row(new IKey("Fin", "1", "{END}", true), new IKey("↓", "2", "{DOWN}", true), new IKey("AvPág", "3", "{PGDN}", true), new IKey("Enter", "{ENTER}", 1)),
                Row(zero, new IKey("Supr", ".", "{DELETE}", true)),
            };
        }

        /// <summary>
        /// Each string is one key: its first character, and the second as the shifted one.
        /// </summary>
        private static IKey[] Chars(params string[] keys)
        {
            return Array.ConvertAll(keys, k => k.Length > 1 ? new IKey(k.Substring(0, 1), k.Substring(1)) : new IKey(k));
        }

        private static IRow Row(params object[] parts)
        {
            IRow row = new IRow();
            foreach (object part in parts)
            {
                if (part is IKey[] keys)
                    row.Keys.AddRange(keys);
                else
                    row.Keys.Add((IKey)part);
            }
            return row;
        }

        private static float RowWidth(IRow row)
        {
            float width = 0;
            foreach (IKey key in row.Keys)
                width += key.AdditionalWidth;
            return width;
        }

        private void LayoutKeys()
        {
            float units = 0;
            int rows = 0;
            foreach (List<IRow> block in _Blocks)
            {
                float width = 0;
                foreach (IRow row in block)
                    width = Math.Max(width, RowWidth(row));
                units += width + BlockGap;
                rows = Math.Max(rows, block.Count);
            }
            if (rows == 0)
                return;
            float unit = ClientSize.Width / (units - BlockGap);
            float height = (float)ClientSize.Height / rows;
            float blockX = 0;
            int i = 0;
            foreach (List<IRow> block in _Blocks)
            {
                float blockWidth = 0;
                for (int r = 0; r < block.Count; r++)
                {
                    float x = blockX;
                    foreach (IKey key in block[r].Keys)
                    {
                        float width = key.AdditionalWidth * unit;
                        _Buttons[i++].Bounds = Rectangle.Round(new RectangleF(x + 1, r * height + 1, width - 2, height - 2));
                        x += width;
                    }
                    blockWidth = Math.Max(blockWidth, x - blockX);
                }
                blockX += blockWidth + BlockGap * unit;
            }
        }

        /// <summary>
        /// The text a key writes now, or null for a key that only sends its Special code.
        /// </summary>
        private string KeyText(IKey key)
        {
            if (key.IsSpecial)
                return key.Special.Length == 1 ? key.Special : null;
            if (key.CanNumlock)
                return _NumLock ? key.Alt : null;
            if (key.Normal.Length == 1 && char.IsLetter(key.Normal[0]))
                return _CapsLock ^ _Shift ? key.Normal.ToUpper() : key.Normal;
            return _Shift && key.Shift != null ? key.Shift : key.Normal;
        }

        private void RefreshCaptions()
        {
            foreach (KeyButton b in _Buttons)
            {
                IKey key = b.Key;
                b.Text = key.IsSpecial || (key.CanNumlock && !_NumLock) ? key.Normal : KeyText(key);
                bool on = (key.Special == "CAPS" && _CapsLock) || (key.Special == "SHIFT" && _Shift) || (key.Special == "NUMLOCK" && _NumLock);
                b.BackColor = on ? SystemColors.Highlight : SystemColors.Control;
            }
        }

        private void Key_Click(object sender, EventArgs e)
        {
            IKey key = ((KeyButton)sender).Key;
            string text = KeyText(key);
            if (text != null)
            {
                Send(text, false);
                _Shift = false;
            }
            else switch (key.Special)
            {
                case "SHIFT":
                    _Shift = !_Shift;
                    break;
                case "CAPS":
                    if (IKeyboard.AllowChangeCapsLock)
                        _CapsLock = !_CapsLock;
                    break;
                case "NUMLOCK":
                    _NumLock = !_NumLock;
                    break;
                case "ESC":
                    if (IKeyboard.HideOnEscape)
                        Hide();
                    else
                        Send("{ESC}", true);
                    break;
                case "":
                    break;
                default:
                    Send(key.Special, true);
                    break;
            }
            RefreshCaptions();
        }

        /// <summary>
        /// The control that has the focus on the form, or the last one that had it while the
        /// focus is on the keyboard itself.
        /// </summary>
        private Control Target()
        {
            Form form = FindForm();
            Control c = form == null ? null : form.ActiveControl;
            while (c is ContainerControl cc && cc.ActiveControl != null)
                c = cc.ActiveControl;
            if (c != null && c != this && !Contains(c))
                _LastTarget = c;
            return _LastTarget;
        }

        private void Send(string text, bool isCode)
        {
            Control target = Target();
            if (target == null)
                return;
            TextBoxBase box = target as TextBoxBase;
            if (box != null && !isCode)
            {
                if (box.TextLength - box.SelectionLength + text.Length <= box.MaxLength)
                    box.SelectedText = text;
            }
            else if (box != null && text == "{BACKSPACE}")
            {
                if (box.SelectionLength == 0 && box.SelectionStart > 0)
                    box.Select(box.SelectionStart - 1, 1);
                box.SelectedText = "";
            }
            else
            {
                target.Focus();
                SendKeys.Send(isCode ? text : Escape(text));
            }
        }

        /// <summary>
        /// Puts braces around the characters that SendKeys reads as commands.
        /// </summary>
        private static string Escape(string text)
        {
            System.Text.StringBuilder sb = new System.Text.StringBuilder();
            foreach (char ch in text)
                sb.Append("+^%~(){}[]".IndexOf(ch) >= 0 ? "{" + ch + "}" : ch.ToString());
            return sb.ToString();
        }

        /// <summary>
        /// A key button that takes no focus, so a click leaves the focus where it was.
        /// </summary>
        private sealed class KeyButton : Button
        {
            public readonly IKey Key;

            public KeyButton(IKey key)
            {
                Key = key;
                TabStop = false;
                SetStyle(ControlStyles.Selectable, false);
            }
        }
    }
}

// Stand-in for Telerik UI for WinForms' RadDateTimePicker (Telerik is not served here): a WinForms
// DateTimePicker whose Value is the date and whose Text is a caption ("Fecha inicial"), shown in
// the date format of its Culture.
using System;
using System.ComponentModel;
using System.Globalization;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class RadDateTimePicker : DateTimePicker, ISupportInitialize
    {
        private string caption = string.Empty;
        private CultureInfo culture;
        private DateTimePickerFormat format = DateTimePickerFormat.Long;

        public RadDateTimePicker()
        {
            RootElement = new RootRadElement(this);
        }

        public RootRadElement RootElement { get; private set; }

        /// <summary>A caption: setting it leaves the date alone.</summary>
        public override string Text
        {
            get { return caption; }
            set
            {
                caption = value ?? string.Empty;
                OnTextChanged(EventArgs.Empty);
            }
        }

        public CultureInfo Culture
        {
            get { return culture ?? CultureInfo.CurrentCulture; }
            set { culture = value; ApplyFormat(); }
        }

        public new DateTimePickerFormat Format
        {
            get { return format; }
            set { format = value; ApplyFormat(); }
        }

        /// <summary>The date that stands for "no date"; kept for the callers.</summary>
        public DateTime NullDate { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }

        /// <summary>The type's name and the date, as ClassDatos reads controls by their text.</summary>
        public override string ToString()
        {
            return GetType().FullName + ", Value: " + Value.ToString(CultureInfo.InvariantCulture);
        }

        private void ApplyFormat()
        {
            if (culture == null || format == DateTimePickerFormat.Custom)
            {
                base.Format = format;
                return;
            }
            DateTimeFormatInfo info = culture.DateTimeFormat;
            switch (format)
            {
                case DateTimePickerFormat.Short:
                    CustomFormat = info.ShortDatePattern;
                    break;
                case DateTimePickerFormat.Time:
                    CustomFormat = info.LongTimePattern;
                    break;
                default:
                    CustomFormat = info.LongDatePattern;
                    break;
            }
            base.Format = DateTimePickerFormat.Custom;
        }
    }
}

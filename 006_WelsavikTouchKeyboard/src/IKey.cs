namespace Welsavik.TouchKeyboard
{
    /// <summary>
    /// Defines a class for a single key on the keyboard.
    /// </summary>
    public class IKey
    {
        private string _Normal;

        /// <summary>
        /// Shift, Alt and Special stay null unless an overload or setter assigns them, so readers
        /// must handle null for keys built from only a normal character.
        /// </summary>
        private string _Shift;

        private string _Alt;

        private bool _IsSpecial;

        /// <summary>
        /// Only the Num Lock overload and the setter can make this true; every other constructor
        /// leaves it false.
        /// </summary>
        private bool _CanNumlock;

        private string _Special;

        /// <summary>
        /// The width factor starts at 1 for every overload except the width one, so a key's width
        /// is 1 unless set explicitly. The value is stored as given, with no check for zero or
        /// negative factors.
        /// </summary>
        private float _AdditionalWidth = 1;

        /// <summary>
        /// Initializes a new instance of the IKey class.
        /// </summary>
        public IKey()
        {
        }

        /// <summary>
        /// Initializes a new instance of the IKey class.
        /// </summary>
        /// <param name="pNormal">The normal representation of the key.</param>
        public IKey(string pNormal)
        {
            _Normal = pNormal;
        }

        /// <summary>
        /// Initializes a new instance of the IKey class.
        /// </summary>
        /// <param name="pNormal">The normal representation of the key.</param>
        /// <param name="pShift">The representation of the key when
        /// Shift is pressed.</param>
        public IKey(string pNormal, string pShift)
        {
            _Normal = pNormal;
            _Shift = pShift;
        }

        /// <summary>
        /// Initializes a new instance of the IKey class.
        /// </summary>
        /// <param name="pNormal">The normal representation of the key.</param>
        /// <param name="pShift">The representation of the key when
        /// Shift is pressed.</param>
        /// <param name="pAlt">The representation of the key when
        /// Alt is pressed.</param>
        public IKey(string pNormal, string pShift, string pAlt)
        {
            this._Normal = pNormal;
            this._Shift = pShift;
            this._Alt = pAlt;
        }

        /// <summary>
        /// Initializes a new instance of the IKey class.
        /// </summary>
        /// <param name="pNormal">The normal representation of the key.</param>
        /// <param name="pNumlock">The representation of the key when
        /// the Numlock is pressed.</param>
        /// <param name="pSpecial">Optional string representing additional
        /// features of the key.</param>
        /// <param name="pCanNumLock">Determines if the button is effected by
        /// numlock.</param>
        public IKey(string pNormal, string pNumlock, string pSpecial, bool pCanNumLock)
        {
            _Normal = pNormal;
            // This overload stores the Num Lock representation in the Alt field, so Alt means the
            // Num Lock character for keys built this way, not an Alt character.
            _Alt = pNumlock;
            _Special = pSpecial;
            // IsSpecial stays false here even when pSpecial is given; only the width overload sets
            // it.
            _CanNumlock = pCanNumLock;
        }

        /// <summary>
        /// Initializes a new instance of the IKey class.
        /// </summary>
        /// <param name="pNormal">The normal representation of the key.</param>
        /// <param name="pSpecial">Optional string representing additional
        /// features of the key.</param>
        /// <param name="pAdditionalWidth">Additional width of a key.</param>
        public IKey(string pNormal, string pSpecial, float pAdditionalWidth)
        {
            _Normal = pNormal;
            // Every key built with an explicit width is marked special, whatever pSpecial holds,
            // so a plain wide key cannot be made through this overload without clearing IsSpecial
            // afterwards.
            _IsSpecial = true;
            _Special = pSpecial;
            _AdditionalWidth = pAdditionalWidth;
        }

        /// <summary>
        /// Gets or sets the normal representation of the key.
        /// </summary>
        /// <value>The normal representation of the key.</value>
        public string Normal
        {
            get { return _Normal; }
            set { _Normal = value; }
        }

        /// <summary>
        /// Gets or sets the representation of the key when Shift is pressed.
        /// </summary>
        /// <value>The representation of the key when Shift is pressed.</value>
        public string Shift
        {
            get { return _Shift; }
            set { _Shift = value; }
        }

        /// <summary>
        /// Gets or sets the representation of the key when Alt is pressed.
        /// </summary>
        /// <value>The representation of the key when Alt is pressed.</value>
        public string Alt
        {
            get { return _Alt; }
            set { _Alt = value; }
        }

        /// <summary>
        /// Gets or sets the boolean which determines if the key is a special one.
        /// </summary>
        /// <value>The boolean which determines if the key is a special one.</value>
        public bool IsSpecial
        {
            get { return _IsSpecial; }
            set { _IsSpecial = value; }
        }

        /// <summary>
        /// Gets or sets the boolean which determines if the key can change by numlock.
        /// </summary>
        /// <value>The boolean which determines if the key can change by numlock.</value>
        public bool CanNumlock
        {
            get { return _CanNumlock; }
            set { _CanNumlock = value; }
        }

        /// <summary>
        /// Gets or sets the special description.
        /// </summary>
        /// <value>The special description.</value>
        public string Special
        {
            get { return _Special; }
            set { _Special = value; }
        }

        /// <summary>
        /// Gets or sets the width.
        /// </summary>
        /// <value>The width.</value>
        public float AdditionalWidth
        {
            get { return _AdditionalWidth; }
            set { _AdditionalWidth = value; }
        }
    }
}

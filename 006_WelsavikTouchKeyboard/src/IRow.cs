namespace Welsavik.TouchKeyboard
{
    using System.Collections.Generic;

    /// <summary>
    /// Defines a class for a collection of keys.
    /// </summary>
    public class IRow
    {
        private List<IKey> _Keys;

        /// <summary>
        /// Initializes a new instance of the IRow class.
        /// </summary>
        public IRow()
        {
            // The parameterless constructor starts with an empty list so Keys is never null for
            // rows built this way.
            this._Keys = new List<IKey>();
        }

        /// <summary>
        /// Initializes a new instance of the IRow class.
        /// </summary>
        /// <param name="pKeys">The collection of keys in the row.</param>
        public IRow(List<IKey> pKeys)
        {
            // The given list is stored by reference, not copied, so later changes by the caller
            // show up in this row. A null list is kept as is and makes Keys null.
            this._Keys = pKeys;
        }

        /// <summary>
        /// Gets or sets the keys in the row.
        /// </summary>
        /// <value>The keys in the row.</value>
        public List<IKey> Keys
        {
            get { return this._Keys; }
            set { this._Keys = value; }
        }
    }
}

// Stand-in for Telerik UI for WinForms (not served here): the enumerations the program sets.
namespace Telerik.WinControls
{
    /// <summary>How an item shows: Hidden and Collapsed both take it off screen.</summary>
    public enum ElementVisibility
    {
        Visible,
        Hidden,
        Collapsed
    }

    /// <summary>What a button draws: its image, its text, or both (the default).</summary>
    public enum DisplayStyle
    {
        ImageAndText,
        Image,
        Text
    }

    /// <summary>Whether a combo box's text can be edited (DropDown) or only picked from the list.</summary>
    public enum RadDropDownStyle
    {
        DropDown,
        DropDownList
    }

    /// <summary>A layout hint kept on the root element; WinForms sizes the control itself.</summary>
    public enum RadAutoSizeMode
    {
        WrapAroundChildren
    }
}

namespace Telerik.WinControls.UI
{
    /// <summary>The look of a group box's header.</summary>
    public enum RadGroupBoxStyle
    {
        Standard,
        Office
    }
}

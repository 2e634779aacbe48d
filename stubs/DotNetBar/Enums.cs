// Stand-in for DevComponents DotNetBar, a third-party Windows Forms UI library that no registry
// serves: the enums this project's designers set. Only the members the project uses; the values
// change nothing but what the style objects hold.
namespace DevComponents.DotNetBar
{
    public enum eStyle { Office2007Blue }
    public enum eDotNetBarStyle { StyleManagerControlled, Office2007, Windows7 }
    public enum eCornerType { Square, Rounded }
    public enum eImagePosition { Top, Right }
    public enum eColorSchemePart { PanelBackground, PanelBackground2, PanelBorder, PanelText }
    public enum eBorderType { None, SingleLine }
    public enum eButtonStyle { ImageAndText }
    public enum eMenuVisibility { VisibleAlways }
    public enum eButtonColor { BlueOrb, OrangeWithBackground = 6 }
    public enum eStyleBorderType { Solid }
    public enum eStyleTextAlignment { Near, Far, Center }
    public enum eButtonTextAlignment { Left }
}

// Stand-in for DevComponents DotNetBar, a third-party Windows Forms UI library that no registry
// serves: the items that RibbonBar, SideBar and ButtonX show. Only the members the project uses.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;

namespace DevComponents.DotNetBar
{
    /// <summary>An item of a bar; a ButtonItem is shown by its bar as a clickable button.</summary>
    public class BaseItem : Component
    {
        public string Name { get; set; } = "";
        public string Text { get; set; } = "";
        public event EventHandler Click;

        internal void RaiseClick() => Click?.Invoke(this, EventArgs.Empty);
    }

    /// <summary>Items of a bar, a panel or a button.</summary>
    public class SubItemsCollection : Collection<BaseItem>
    {
        public void AddRange(BaseItem[] items)
        {
            foreach (BaseItem item in items)
                Add(item);
        }
    }

    public class ButtonItem : BaseItem
    {
        public Image Image { get; set; }
        public eButtonStyle ButtonStyle { get; set; }
        public eImagePosition ImagePosition { get; set; }
        public int ImagePaddingHorizontal { get; set; }
        public int ImagePaddingVertical { get; set; }
        public bool SplitButton { get; set; }
        public int SubItemsExpandWidth { get; set; }
    }

    /// <summary>A titled panel of a SideBar; its SubItems are the buttons it shows when expanded.</summary>
    public class SideBarPanelItem : BaseItem
    {
        public SubItemsCollection SubItems { get; } = new SubItemsCollection();
        public bool FontBold { get; set; }
    }

    /// <summary>An item that hosts a control; the project only names it.</summary>
    public class ControlContainerItem : BaseItem
    {
        public bool AllowItemResize { get; set; }
        public eMenuVisibility MenuVisibility { get; set; }
    }
}

// Stands in for the maker's WizardControl library, which can't be had: plain controls with only
// what FormMain sets on them.
using System.Windows.Forms;

namespace WizardControl
{
    /// <summary>
    /// The navigation tree; here a plain TreeView.
    /// </summary>
    public class ExpandTreeView : TreeView
    {
    }

    /// <summary>
    /// A guide link on a product page; here a plain control that keeps its Key.
    /// </summary>
    public class GuiderCtl : Control
    {
        public string Key { get; set; }
    }
}

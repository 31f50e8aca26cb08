using System;
using System.Windows.Forms;

namespace UIControls
{
	/// <summary>
	/// A menu item that raises ItemSelected when it is highlighted.
	/// </summary>
	public class ToolStripMenuItemEx : ToolStripMenuItem
	{
		public delegate void ItemSelectedHandler(object sender, EventArgs e);

		public event ItemSelectedHandler ItemSelected;

		protected override void OnMouseEnter(EventArgs e)
		{
			base.OnMouseEnter(e);
			ItemSelected?.Invoke(this, e);
		}
	}
}

using System;
using System.Windows.Forms;

namespace GALTATOR
{
	/// <summary>
	/// A ListView whose cells in columns 1 to 12 can be edited: a double-click puts a TextBox over
	/// the cell, and Enter or leaving the box writes its text into the cell. The double-click leaves
	/// the row's tick as it was.
	/// </summary>
	public class ListViewEx : ListView
	{
		private readonly TextBox editBox = new TextBox();
		private ListViewItem.ListViewSubItem editCell;
		private ListViewItem pressedItem;
		private bool pressedTick;

		public ListViewEx()
		{
			editBox.Visible = false;
			editBox.KeyDown += new KeyEventHandler(EditBoxKeyDown);
			editBox.Leave += new EventHandler(EditBoxLeave);
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			base.OnMouseDown(e);
			// The second press of a double-click ticks or unticks the row after this runs, as a
			// ListView with CheckBoxes does; its tick is kept so that opening the editor undoes that.
			pressedItem = HitTest(e.Location).Item;
			pressedTick = pressedItem != null && pressedItem.Checked;
		}

		protected override void OnMouseDoubleClick(MouseEventArgs e)
		{
			base.OnMouseDoubleClick(e);
			ListViewHitTestInfo hit = HitTest(e.Location);
			if(hit.Item == null || hit.SubItem == null)
				return;
			int column = hit.Item.SubItems.IndexOf(hit.SubItem);
			if(column < 1 || column > 12)
				return;
			if(hit.Item == pressedItem)
				hit.Item.Checked = pressedTick;
			editCell = hit.SubItem;
			// The box lies over the cell in the ListView's parent: under Mono, the ListView's own
			// children, which draw the items, stand in front of any control added to the ListView.
			editBox.Parent = Parent;
			editBox.Bounds = Parent.RectangleToClient(RectangleToScreen(hit.SubItem.Bounds));
			editBox.Text = hit.SubItem.Text;
			editBox.Visible = true;
			editBox.BringToFront();
			editBox.Focus();
			editBox.SelectAll();
		}

		private void EditBoxKeyDown(object sender, KeyEventArgs e)
		{
			if(e.KeyCode == Keys.Enter)
				EndEdit();
		}

		private void EditBoxLeave(object sender, EventArgs e)
		{
			EndEdit();
		}

		private void EndEdit()
		{
			if(editCell == null)
				return;
			editCell.Text = editBox.Text;
			editCell = null;
			editBox.Visible = false;
		}
	}
}

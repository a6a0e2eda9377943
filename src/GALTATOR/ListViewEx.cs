using System;
using System.Windows.Forms;

namespace GALTATOR
{
	/// <summary>
	/// A ListView whose cells in columns 1 to 12 can be edited: a double-click puts a TextBox over
	/// the cell, and Enter or leaving the box writes its text into the cell.
	/// </summary>
	public class ListViewEx : ListView
	{
		private readonly TextBox editBox = new TextBox();
		private ListViewItem.ListViewSubItem editCell;

		public ListViewEx()
		{
			editBox.Visible = false;
			editBox.KeyDown += new KeyEventHandler(EditBoxKeyDown);
			editBox.Leave += new EventHandler(EditBoxLeave);
			Controls.Add(editBox);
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
			editCell = hit.SubItem;
			editBox.Bounds = hit.SubItem.Bounds;
			editBox.Text = hit.SubItem.Text;
			editBox.Visible = true;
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

/*
 * Checks MainUI's layout and list handling through a Session. It clicks menus and toolbar buttons
 * with PerformClick, opens drop-downs with ShowDropDown, and reads results from ListedPaths,
 * CheckedPaths, the list view items and the status text. The status text doubles as a probe of
 * state. It shows the folder of the current file, a highlighted item's tooltip, or a refusal
 * message, and several tests assert which of these is shown after each step.
 */
using System;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

public class MainUITests
{
	[Fact]
	public void StartsWithItsMenusToolbarListAndStatusStrip()
	{
		using (Session session = new Session())
		{
			MainUI ui = session.Ui;
			Assert.Equal(new[] { "&File", "&Edit", "&Tools" }, ui.MainMenuStrip.Items.Cast<ToolStripItem>().Select(item => item.Text));
			// The File menu order includes its two separators, so a reordered or added item fails
			// this check.
			Assert.Equal(new ToolStripItem[] { ui.mnuSubItemOpenDestination, ui.mnuSubItemCopyConverted, ui.mnuSubItemSepratorACopyConverted, ui.mnuSubItemSaveSession,
				ui.mnuSubItemLoadSession, ui.mnuSubItemClearSession, ui.mnuSubItemSepratorACloseSession, ui.mnuSubItemExit },
				((ToolStripMenuItem)ui.MainMenuStrip.Items[0]).DropDownItems.Cast<ToolStripItem>());
			Assert.Equal(new ToolStripItem[] { ui.mnuSubItemSelectAll, ui.mnuSubItemUnselectAll, ui.mnuSubItemRemove, ui.mnuSubItemRemoveAll }, ui.mnuItemEdit.DropDownItems.Cast<ToolStripItem>());
			Assert.Equal(6, ui.mnuItemTools.DropDownItems.Count);
			Assert.Equal(14, ui.tstripConversionTools.Items.Count);
			Assert.Same(ui.tstripbtnHelp, ui.tstripConversionTools.Items[13]);
			Assert.Equal(new ToolStripItem[] { ui.stsStrip_LblSourcePath, ui.stsStrip_LblFilesSourcePathName }, ui.stsStripFileInfo.Items.Cast<ToolStripItem>());
			Assert.Equal("Source Path:", ui.stsStrip_LblSourcePath.Text);
			Assert.True(ui.lvwFiles.CheckBoxes);
			Assert.True(ui.lvwFiles.Visible && ui.tstripConversionTools.Visible && ui.stsStripFileInfo.Visible);
			Assert.False(ui.tstripbtnStopConversion.Enabled);
		}
	}

	[Fact]
	public void AddFileAndSearchMediaListEachMediaFileOnce()
	{
		using (Session session = new Session())
		{
			string song = session.File("song.mp3"), movie = session.File("sub/movie.AVI");
			session.File("sub/notes.txt");
			// Adding the same path twice lists it once; the status then shows the folder of the
			// added file.
			session.Ui.AddFiles(new[] { song, song });
			Assert.Equal(session.Folder, session.Status);
			// The search walks subfolders, accepts the upper-case .AVI extension, skips notes.txt
			// and does not list song again, so exactly two paths come back in this order, both
			// checked.
			session.Ui.SearchMedia(session.Folder);
			Assert.Equal(new[] { song, movie }, session.Ui.ListedPaths());
			Assert.Equal(new[] { song, movie }, session.Ui.CheckedPaths());
			Assert.Equal("movie.AVI", session.Ui.lvwFiles.Items[1].Text);
			Assert.Equal(Path.GetDirectoryName(movie), session.Status);
			// Selecting an item moves the status to that item's folder, here from sub back to the
			// session folder.
			session.Ui.lvwFiles.Items[0].Selected = true;
			Assert.Equal(session.Folder, session.Status);
		}
	}

	[Fact]
	public void SelectUnselectRemoveAndRemoveAll()
	{
		using (Session session = new Session())
		{
			MainUI ui = session.Ui;
			ui.AddFiles(new[] { session.File("a.mp3"), session.File("b.mp3"), session.File("c.mp3") });
			ui.mnuSubItemUnselectAll.PerformClick();
			Assert.Empty(ui.CheckedPaths());
			ui.mnuSubItemSelectAll.PerformClick();
			Assert.Equal(3, ui.CheckedPaths().Count);
			// With b unchecked, Remove takes away the checked a and c.
			ui.lvwFiles.Items[1].Checked = false;
			ui.tstripbtnRemove.PerformClick();
			Assert.Equal(new[] { "b.mp3" }, ui.lvwFiles.Items.Cast<ListViewItem>().Select(item => item.Text));
			ui.AddFiles(new[] { session.File("d.mp3") });
			// Newly added files come in checked, so the menu Remove deletes d alone and b, still
			// unchecked, stays.
			ui.mnuSubItemRemove.PerformClick();
			Assert.Equal(new[] { "b.mp3" }, ui.lvwFiles.Items.Cast<ListViewItem>().Select(item => item.Text));
			ui.mnuSubItemRemoveAll.PerformClick();
			Assert.Empty(ui.ListedPaths());
		}
	}

	[Fact]
	public void SessionIsSavedAndLoadedWithoutFilesThatAreGone()
	{
		using (Session session = new Session())
		using (Session later = new Session())
		{
			string kept = session.File("kept.avi"), gone = session.File("gone.avi"), sessionFile = Path.Combine(session.Folder, "session.txt");
			session.Ui.AddFiles(new[] { kept, gone });
			session.Ui.SaveSession(sessionFile);
			File.Delete(gone);
			later.Ui.AddFiles(new[] { later.File("earlier.mp3") });
			// Loading replaces the earlier list rather than adding to it, and drops gone.avi
			// because it was deleted after the save.
			later.Ui.LoadSession(sessionFile);
			Assert.Equal(new[] { kept }, later.Ui.ListedPaths());
			later.Ui.mnuSubItemClearSession.PerformClick();
			Assert.Empty(later.Ui.ListedPaths());
		}
	}

	[Fact]
	public void EditAndToolsMenusEnableWhatTheListAllows()
	{
		using (Session session = new Session())
		{
			MainUI ui = session.Ui;
			// Each check opens the drop-down afresh, so the enabled states are read as they stand
			// when the menu opens.
			ui.mnuItemEdit.ShowDropDown();
			Assert.False(ui.mnuSubItemSelectAll.Enabled || ui.mnuSubItemUnselectAll.Enabled || ui.mnuSubItemRemove.Enabled || ui.mnuSubItemRemoveAll.Enabled);
			ui.mnuItemEdit.HideDropDown();
			ui.AddFiles(new[] { session.File("a.mp3") });
			ui.lvwFiles.Items[0].Checked = false;
			ui.mnuItemEdit.ShowDropDown();
			// One unchecked file enables the whole-list commands, while Remove, which works on
			// checked files, stays off.
			Assert.True(ui.mnuSubItemSelectAll.Enabled && ui.mnuSubItemUnselectAll.Enabled && ui.mnuSubItemRemoveAll.Enabled);
			Assert.False(ui.mnuSubItemRemove.Enabled);
			ui.mnuItemEdit.HideDropDown();
			ui.mnuItemTools.ShowDropDown();
			// The Tools commands that act on checked files stay off until one is checked, while
			// Settings is on even now.
			Assert.False(ui.mnuSubItemVideoEffects.Enabled || ui.mnuSubItemSplitFile.Enabled || ui.mnuSubItemExportToPSP.Enabled);
			Assert.True(ui.mnuSubItemSettingsTool.Enabled);
			ui.mnuItemTools.HideDropDown();
			ui.lvwFiles.Items[0].Checked = true;
			ui.mnuItemEdit.ShowDropDown();
			Assert.True(ui.mnuSubItemRemove.Enabled);
			ui.mnuItemEdit.HideDropDown();
			ui.mnuItemTools.ShowDropDown();
			Assert.True(ui.mnuSubItemVideoEffects.Enabled && ui.mnuSubItemSplitFile.Enabled && ui.mnuSubItemExportToPSP.Enabled);
			ui.mnuItemTools.HideDropDown();
		}
	}

	[Fact]
	public void HighlightedItemShowsItsHelpLineUntilTheMenuCloses()
	{
		using (Session session = new Session())
		{
			MainUI ui = session.Ui;
			ui.AddFiles(new[] { session.File("a.mp3") });
			// OnMouseEnter is protected, so reflection is used to simulate the pointer
			// highlighting an item.
			MethodInfo mouseEnter = typeof(ToolStripItem).GetMethod("OnMouseEnter", BindingFlags.Instance | BindingFlags.NonPublic);
			ui.mnuItemEdit.ShowDropDown();
			mouseEnter.Invoke(ui.mnuSubItemRemoveAll, new object[] { EventArgs.Empty });
			Assert.Equal(ui.mnuSubItemRemoveAll.ToolTipText, session.Status);
			// NotEmpty keeps the equality above from passing with both texts empty.
			Assert.NotEmpty(session.Status);
			ui.mnuItemEdit.HideDropDown();
			// Closing the menu restores the folder of the listed file.
			Assert.Equal(session.Folder, session.Status);
			ui.mnuItemTools.ShowDropDown();
			mouseEnter.Invoke(ui.mnuSubItemSplitFile, new object[] { EventArgs.Empty });
			Assert.Equal(ui.mnuSubItemSplitFile.ToolTipText, session.Status);
			ui.mnuItemTools.HideDropDown();
			Assert.Equal(session.Folder, session.Status);
			ui.mnuItemFile.ShowDropDown();
			mouseEnter.Invoke(ui.mnuSubItemClearSession, new object[] { EventArgs.Empty });
			Assert.Equal(ui.mnuSubItemClearSession.ToolTipText, session.Status);
			ui.mnuItemFile.HideDropDown();
			Assert.Equal(session.Folder, session.Status);
		}
	}

	[Fact]
	public void ToolbarCommandWithNoCheckedFileSaysSoAndDoesNothing()
	{
		using (Session session = new Session())
		{
			session.Ui.tstripbtnRip.PerformClick();
			Assert.Equal("No file is checked.", session.Status);
			// Rip stays enabled because no conversion was started.
			Assert.True(session.Ui.tstripbtnRip.Enabled);
		}
	}

	[Fact]
	public void ExitClosesTheWindow()
	{
		using (Session session = new Session())
		{
			session.Ui.mnuSubItemExit.PerformClick();
			// Exit must close the window far enough that the form is disposed.
			Assert.True(session.Ui.IsDisposed);
		}
	}
}

/*
 * A media conversion window: files are listed with checkboxes, added by dialog, folder search or a
 * saved session, and the checked ones are converted through a shared MediaEncoder on a background
 * task. Each list item's Tag holds the file's full path, while its text holds only the name. Rip's
 * Enabled state acts as the busy flag: Convert clears it and its continuation sets it again, and
 * Rip's EnabledChanged handler turns Stop on and off to match. The status label shows sourcePath,
 * which menu tooltips overwrite and a closing drop-down restores.
 */
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;
using UIControls;

public partial class MainUI
{
	/// <summary>
	/// Lower-case with a leading dot, so they match Path.GetExtension(...).ToLowerInvariant() in
	/// SearchMedia; they also build the Add File filter.
	/// </summary>
	internal static readonly string[] MediaExtensions = { ".avi", ".mpg", ".mpeg", ".wmv", ".asf", ".mp4", ".m4v", ".mov", ".3gp", ".flv", ".mkv", ".vob", ".mp3", ".wav", ".wma", ".m4a", ".aac", ".ogg", ".amr" };
	/// <summary>
	/// Offered by Video Effects; the chosen text becomes the job's Effect and, with its spaces
	/// removed, part of the output name, e.g. "flip horizontal" gives "clip_fliphorizontal".
	/// </summary>
	internal static readonly string[] Effects = { "grayscale", "flip horizontal", "flip vertical", "rotate 90" };

	private MenuStrip mnuStripMain;
	internal ToolStripMenuItem mnuItemFile;
	internal ListView lvwFiles;

	/// <summary>The format and values that the next conversion uses, as last confirmed in Settings.</summary>
	internal ConversionSettings OutputSettings = ConversionSettings.ForFormat(ConversionSettings.DefaultFormat);
	/// <summary>The files that this run's conversions wrote.</summary>
	internal readonly List<string> ConvertedFiles = new List<string>();
	/// <summary>The running conversion; it ends once Rip and Remove are enabled again.</summary>
	internal Task Conversion = Task.FromResult(0);
	/// <summary>
	/// Shared by Convert and SplitFile; each job calls Reset first, the Stop button calls Stop, and
	/// Convert's loop reads Stopped.
	/// </summary>
	private readonly MediaEncoder encoder = new MediaEncoder();
	/// <summary>
	/// Restored into the status label when a menu drop-down closes, after tooltips have replaced
	/// it.
	/// </summary>
	private string sourcePath = "";

	public MainUI()
	{
		InitializeComponent();
	}

	/// <summary>
	/// Recomputed on each read; callers create it with Directory.CreateDirectory before writing
	/// into it.
	/// </summary>
	internal static string DestinationFolder
	{
		get { return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Converted"); }
	}

	/// <summary>
	/// The tooltip also serves as the status text that MenuItemClick_UIAction shows when the item
	/// is selected.
	/// </summary>
	private static ToolStripMenuItemEx MenuItem(string text, string description)
	{
		return new ToolStripMenuItemEx { Text = text, ToolTipText = description };
	}

	/// <summary>
	/// Controls are assigned through the designer properties, whose setters attach their Click,
	/// ItemSelected and EnabledChanged handlers. The list is added first so that the strips added
	/// after it take their docked edges and the Fill list gets the space left over.
	/// </summary>
	private void InitializeComponent()
	{
		mnuSubItemOpenDestination = MenuItem("Open Destination", "Opens the folder that converted files are written to.");
		mnuSubItemCopyConverted = MenuItem("Copy Converted", "Copies the files converted in this run to a folder.");
		mnuSubItemSepratorACopyConverted = new ToolStripSeparator();
		mnuSubItemSaveSession = MenuItem("Save Session", "Saves the listed files to a session file.");
		mnuSubItemLoadSession = MenuItem("Load Session", "Lists the files of a session file.");
		mnuSubItemClearSession = MenuItem("Clear Session", "Empties the file list.");
		mnuSubItemSepratorACloseSession = new ToolStripSeparator();
		mnuSubItemExit = MenuItem("Exit", "Closes the program.");
		mnuItemFile = new ToolStripMenuItem("&File", null, mnuSubItemOpenDestination, mnuSubItemCopyConverted, mnuSubItemSepratorACopyConverted,
			mnuSubItemSaveSession, mnuSubItemLoadSession, mnuSubItemClearSession, mnuSubItemSepratorACloseSession, mnuSubItemExit);
		mnuItemFile.DropDownClosed += mnuItemEdit_DropDownClosed;

		mnuSubItemSelectAll = MenuItem("Select All", "Checks every listed file.");
		mnuSubItemUnselectAll = MenuItem("Unselect All", "Unchecks every listed file.");
		mnuSubItemRemove = MenuItem("Remove", "Removes the checked files from the list.");
		mnuSubItemRemoveAll = MenuItem("Remove All", "Removes every file from the list.");
		mnuItemEdit = new ToolStripMenuItem("&Edit", null, mnuSubItemSelectAll, mnuSubItemUnselectAll, mnuSubItemRemove, mnuSubItemRemoveAll);

		mnuSubItemVideoEffects = MenuItem("Video Effects", "Converts the checked files with a video effect.");
		mnuSubItemSplitFile = MenuItem("Split File", "Splits the first checked file in two at a point.");
		mnuSubItemSepratorAExtract = new ToolStripSeparator();
		mnuSubItemExportToPSP = MenuItem("Export to PSP", "Converts the checked files onto a PSP memory stick.");
		mnuSubItemSepratorAExportTo = new ToolStripSeparator();
		mnuSubItemSettingsTool = MenuItem("Settings", "Chooses the output format and its values.");
		mnuItemTools = new ToolStripMenuItem("&Tools", null, mnuSubItemVideoEffects, mnuSubItemSplitFile, mnuSubItemSepratorAExtract,
			mnuSubItemExportToPSP, mnuSubItemSepratorAExportTo, mnuSubItemSettingsTool);

		mnuStripMain = new MenuStrip();
		mnuStripMain.Items.AddRange(new ToolStripItem[] { mnuItemFile, mnuItemEdit, mnuItemTools });

		tstripbtnAddFile = new ToolStripButton("Add File");
		tstripbtnSearchMedia = new ToolStripButton("Search Media");
		tstripSepratorASearch = new ToolStripSeparator();
		tstripbtnStopConversion = new ToolStripButton("Stop Conversion") { Enabled = false };
		tstripSepratorAConvert = new ToolStripSeparator();
		tstripbtnRemove = new ToolStripButton("Remove");
		tstripSepratorARemove = new ToolStripSeparator();
		tstripbtnEffects = new ToolStripButton("Effects");
		tstripbtnSplit = new ToolStripButton("Split");
		tstripbtnRip = new ToolStripButton("Rip");
		tstripSepratorARip = new ToolStripSeparator();
		tstripbtnSettings = new ToolStripButton("Settings");
		tstripSepratorASettings = new ToolStripSeparator();
		tstripbtnHelp = new ToolStripButton("Help");
		tstripConversionTools = new ToolStrip();
		tstripConversionTools.Items.AddRange(new ToolStripItem[] { tstripbtnAddFile, tstripbtnSearchMedia, tstripSepratorASearch, tstripbtnStopConversion,
			tstripSepratorAConvert, tstripbtnRemove, tstripSepratorARemove, tstripbtnEffects, tstripbtnSplit, tstripbtnRip, tstripSepratorARip,
			tstripbtnSettings, tstripSepratorASettings, tstripbtnHelp });

		stsStrip_LblSourcePath = new ToolStripStatusLabel("Source Path:");
		stsStrip_LblFilesSourcePathName = new ToolStripStatusLabel { Spring = true, TextAlign = ContentAlignment.MiddleLeft };
		stsStripFileInfo = new StatusStrip();
		stsStripFileInfo.Items.AddRange(new ToolStripItem[] { stsStrip_LblSourcePath, stsStrip_LblFilesSourcePathName });

		lvwFiles = new ListView { Dock = DockStyle.Fill, View = View.Details, CheckBoxes = true, FullRowSelect = true, HideSelection = false };
		lvwFiles.Columns.Add("File Name", 240);
		lvwFiles.Columns.Add("Folder", 480);
		lvwFiles.SelectedIndexChanged += lvwFiles_SelectedIndexChanged;

		Controls.Add(lvwFiles);
		Controls.Add(stsStripFileInfo);
		Controls.Add(tstripConversionTools);
		Controls.Add(mnuStripMain);
		MainMenuStrip = mnuStripMain;
		ClientSize = new Size(760, 480);
		StartPosition = FormStartPosition.CenterScreen;
		Text = "Media Converter";
	}

	/// <summary>
	/// Unlike Say, this also remembers the path, so it returns when a drop-down closes.
	/// </summary>
	private void ShowSourcePath(string path)
	{
		sourcePath = path;
		stsStrip_LblFilesSourcePathName.Text = path;
	}

	private void Say(string message)
	{
		stsStrip_LblFilesSourcePathName.Text = message;
	}

	internal List<string> ListedPaths()
	{
		// The Tag carries the full path set in AddFiles; the item text is only the file name.
		return lvwFiles.Items.Cast<ListViewItem>().Select(item => (string)item.Tag).ToList();
	}

	internal List<string> CheckedPaths()
	{
		return lvwFiles.CheckedItems.Cast<ListViewItem>().Select(item => (string)item.Tag).ToList();
	}

	/// <summary>A toolbar command's guard: says so when no file is checked.</summary>
	private bool AnyChecked()
	{
		if (lvwFiles.CheckedItems.Count > 0)
			return true;
		Say("No file is checked.");
		return false;
	}

	internal void AddFiles(IEnumerable<string> files)
	{
		// Seeding the set with the listed paths skips duplicates both against the list and within
		// the same batch; the comparison is by exact string.
		HashSet<string> listed = new HashSet<string>(ListedPaths());
		foreach (string file in files)
		{
			// GetFullPath turns relative and ".." forms into one spelling before the duplicate
			// test.
			string path = Path.GetFullPath(file), folder = Path.GetDirectoryName(path);
			if (!listed.Add(path))
				continue;
			ListViewItem item = lvwFiles.Items.Add(Path.GetFileName(path));
			item.SubItems.Add(folder);
			item.Tag = path;
			// New files start checked, so Rip right after adding converts them.
			item.Checked = true;
			// The status ends up showing the folder of the last file added.
			ShowSourcePath(folder);
		}
	}

	internal void SearchMedia(string folder)
	{
		// The search covers all subfolders and is sorted by path; e.g. "CLIP.MP4" lowercases to
		// ".mp4" and matches.
		AddFiles(Directory.EnumerateFiles(folder, "*", SearchOption.AllDirectories)
			.Where(file => MediaExtensions.Contains(Path.GetExtension(file).ToLowerInvariant())).OrderBy(file => file));
	}

	internal void SaveSession(string sessionFile)
	{
		// One full path per line, the format LoadSession reads back.
		File.WriteAllLines(sessionFile, ListedPaths());
	}

	internal void LoadSession(string sessionFile)
	{
		// Replaces rather than merges; lines naming files that no longer exist are dropped.
		lvwFiles.Items.Clear();
		AddFiles(File.ReadAllLines(sessionFile).Where(File.Exists));
	}

	private string PickFolder(string description)
	{
		// Returns null on cancel; every caller tests for it.
		using (FolderBrowserDialog dialog = new FolderBrowserDialog { Description = description })
			return dialog.ShowDialog(this) == DialogResult.OK ? dialog.SelectedPath : null;
	}

	/// <summary>Asks for one of the choices, or for a text where there are none; null when cancelled.</summary>
	private string Ask(string title, string prompt, string[] choices)
	{
		using (Form dialog = new Form { Text = title, FormBorderStyle = FormBorderStyle.FixedDialog, MinimizeBox = false, MaximizeBox = false, StartPosition = FormStartPosition.CenterParent, ClientSize = new Size(300, 100) })
		{
			// With no choices a Simple box takes free text; otherwise a DropDownList with the
			// first entry preselected, so OK always returns one of the choices.
			ComboBox answer = new ComboBox { Location = new Point(12, 32), Width = 276, DropDownStyle = choices == null ? ComboBoxStyle.Simple : ComboBoxStyle.DropDownList };
			if (choices != null)
			{
				answer.Items.AddRange(choices);
				answer.SelectedIndex = 0;
			}
			Button ok = new Button { Text = "OK", DialogResult = DialogResult.OK, Location = new Point(132, 66) };
			Button cancel = new Button { Text = "Cancel", DialogResult = DialogResult.Cancel, Location = new Point(213, 66) };
			dialog.Controls.AddRange(new Control[] { new Label { Text = prompt, Location = new Point(12, 10), AutoSize = true }, answer, ok, cancel });
			dialog.AcceptButton = ok;
			dialog.CancelButton = cancel;
			return dialog.ShowDialog(this) == DialogResult.OK ? answer.Text : null;
		}
	}

	/// <summary>Converts the checked files one after another, off the UI thread, into folder. A name that a
	/// source or an earlier file of the same run already has gets a number, so nothing is overwritten.</summary>
	internal void Convert(ConversionSettings settings, string folder, string effect)
	{
		// Rip being disabled means a conversion is still running.
		if (!tstripbtnRip.Enabled)
		{
			Say("A conversion is running.");
			return;
		}
		// The path list is a new list and the effect is set on the result of Copy, so later edits
		// to the list do not reach the worker.
		List<string> sources = CheckedPaths();
		ConversionSettings job = settings.Copy();
		job.Effect = effect;
		Directory.CreateDirectory(folder);
		// This fires Rip's EnabledChanged, which enables Stop, and Remove's, which disables the
		// Remove menu item.
		tstripbtnRip.Enabled = false;
		tstripbtnRemove.Enabled = false;
		encoder.Reset();
		// Counted on the worker and read only in the continuation, which runs after the loop.
		int converted = 0;
		// Holds the sources and each target already chosen; e.g. source C:\x\a.mp4 into C:\x as
		// mp4 finds a.mp4 taken and gets a_2.mp4, and a later D:\a.avi gets a_3.mp4.
		HashSet<string> taken = new HashSet<string>(sources);
		Conversion = Task.Run(() =>
		{
			foreach (string source in sources)
			{
				string name = Path.Combine(folder, Path.GetFileNameWithoutExtension(source) + (effect == null ? "" : "_" + effect.Replace(" ", "")));
				string target = name + "." + job.Extension;
				for (int number = 2; !taken.Add(target); number++)
					target = name + "_" + number + "." + job.Extension;
				// BeginInvoke posts status and ConvertedFiles updates to the UI thread, so the
				// list is only touched there.
				BeginInvoke((MethodInvoker)(() => Say("Converting " + source)));
				if (encoder.Encode(source, target, job))
				{
					BeginInvoke((MethodInvoker)(() => ConvertedFiles.Add(target)));
					converted++;
				}
				else
				{
					// A failed target is deleted; after a stop the loop ends, otherwise it goes on
					// with the next source.
					File.Delete(target);
					if (encoder.Stopped)
						break;
				}
			}
		}).ContinueWith(task => BeginInvoke((MethodInvoker)(() =>
		{
			// ContinueWith runs even when the task faults, so the buttons come back after an
			// exception too.
			tstripbtnRip.Enabled = true;
			tstripbtnRemove.Enabled = true;
			Say("Converted " + converted + " of " + sources.Count + " files into " + folder);
		})));
	}

	internal void SplitFile(string point)
	{
		// Splitting runs on the UI thread, but it still refuses while a conversion holds the
		// encoder.
		if (!tstripbtnRip.Enabled)
		{
			Say("A conversion is running.");
			return;
		}
		double seconds;
		// Parsed in the current culture, so "1,5" is 1.5 where the comma is the decimal mark;
		// zero, negatives and text are rejected.
		if (!double.TryParse(point, NumberStyles.Float, CultureInfo.CurrentCulture, out seconds) || seconds <= 0)
		{
			Say("The split point must be a number of seconds above zero.");
			return;
		}
		// Only the first checked file; callers ensure one is checked before asking.
		string source = CheckedPaths()[0];
		string name = Path.Combine(DestinationFolder, Path.GetFileNameWithoutExtension(source)), extension = Path.GetExtension(source);
		// e.g. clip.avi gives clip_1.avi and clip_2.avi in DestinationFolder, keeping the source
		// extension rather than OutputSettings'.
		string first = name + "_1" + extension, second = name + "_2" + extension;
		Directory.CreateDirectory(DestinationFolder);
		encoder.Reset();
		if (encoder.Split(source, seconds, first, second))
		{
			ConvertedFiles.Add(first);
			ConvertedFiles.Add(second);
			Say("Split " + source + " at " + point + " seconds.");
		}
		else
			Say("Could not split " + source + ".");
	}

	internal void ExportToPSP(string memoryStick)
	{
		// Uses the named format's settings and a VIDEO folder under the picked folder, not
		// OutputSettings.
		Convert(ConversionSettings.ForFormat("MPEG-4 PSP"), Path.Combine(memoryStick, "VIDEO"), null);
	}

	internal void CopyConverted(string folder)
	{
		// Files deleted since conversion are skipped and not counted.
		List<string> files = ConvertedFiles.Where(File.Exists).ToList();
		foreach (string file in files)
		{
			// Comparing full paths keeps a file from being copied onto itself; any other file of
			// that name is overwritten.
			string copy = Path.GetFullPath(Path.Combine(folder, Path.GetFileName(file)));
			if (copy != file)
				File.Copy(file, copy, true);
		}
		Say("Copied " + files.Count + " converted files into " + folder);
	}

	internal void ApplySettings(DialogResult result, ConversionSettings chosen)
	{
		// On cancel the previous settings stay.
		if (result == DialogResult.OK)
			OutputSettings = chosen;
	}

	private void ShowSettings()
	{
		using (FrmSettingsWizardDlg dialog = new FrmSettingsWizardDlg(OutputSettings))
			ApplySettings(dialog.ShowDialog(this), dialog.Settings);
	}

	private void ChooseEffect()
	{
		if (!AnyChecked())
			return;
		string effect = Ask("Video Effects", "Effect:", Effects);
		if (effect != null)
			Convert(OutputSettings, DestinationFolder, effect);
	}

	private void AskSplitPoint()
	{
		if (!AnyChecked())
			return;
		string point = Ask("Split File", "Split point in seconds:", null);
		if (point != null)
			SplitFile(point);
	}

	private void RemoveChecked()
	{
		// Copied first, because removing items changes CheckedItems while it is enumerated.
		foreach (ListViewItem item in lvwFiles.CheckedItems.Cast<ListViewItem>().ToList())
			lvwFiles.Items.Remove(item);
	}

	private void CheckAll(bool check)
	{
		foreach (ListViewItem item in lvwFiles.Items)
			item.Checked = check;
	}

	private void lvwFiles_SelectedIndexChanged(object sender, EventArgs e)
	{
		// Shows and remembers the folder column of the first selected row.
		if (lvwFiles.SelectedItems.Count > 0)
			ShowSourcePath(lvwFiles.SelectedItems[0].SubItems[1].Text);
	}

	private void MenuItemClick_UIAction(object sender, EventArgs e)
	{
		stsStrip_LblFilesSourcePathName.Text = ((ToolStripItem)sender).ToolTipText;
	}

	/// <summary>
	/// Also wired to the File and Tools drop-downs.
	/// </summary>
	private void mnuItemEdit_DropDownClosed(object sender, EventArgs e)
	{
		stsStrip_LblFilesSourcePathName.Text = sourcePath;
	}

	private void mnuItemEdit_DropDownOpened(object sender, EventArgs e)
	{
		bool any = lvwFiles.Items.Count > 0;
		mnuSubItemSelectAll.Enabled = any;
		mnuSubItemUnselectAll.Enabled = any;
		mnuSubItemRemoveAll.Enabled = any;
		// Also off during a conversion, matching the Remove button.
		mnuSubItemRemove.Enabled = lvwFiles.CheckedItems.Count > 0 && tstripbtnRemove.Enabled;
	}

	private void mnuItemTools_DropDownOpened(object sender, EventArgs e)
	{
		bool anyChecked = lvwFiles.CheckedItems.Count > 0;
		mnuSubItemVideoEffects.Enabled = anyChecked;
		mnuSubItemSplitFile.Enabled = anyChecked;
		mnuSubItemExportToPSP.Enabled = anyChecked;
		// Settings stays available even while a conversion runs.
		mnuSubItemSettingsTool.Enabled = true;
	}

	private void mnuSubItemOpenDestination_Click(object sender, EventArgs e)
	{
		Directory.CreateDirectory(DestinationFolder);
		// The path is quoted so folders with spaces reach xdg-open as one argument.
		Process.Start("xdg-open", "\"" + DestinationFolder + "\"");
	}

	private void mnuSubItemCopyConverted_Click(object sender, EventArgs e)
	{
		string folder = PickFolder("Copy the converted files into:");
		if (folder != null)
			CopyConverted(folder);
	}

	private void mnuSubItemSaveSession_Click(object sender, EventArgs e)
	{
		using (SaveFileDialog dialog = new SaveFileDialog { Filter = "Session files|*.txt|All files|*.*" })
			if (dialog.ShowDialog(this) == DialogResult.OK)
				SaveSession(dialog.FileName);
	}

	private void mnuSubItemLoadSession_Click(object sender, EventArgs e)
	{
		using (OpenFileDialog dialog = new OpenFileDialog { Filter = "Session files|*.txt|All files|*.*" })
			if (dialog.ShowDialog(this) == DialogResult.OK)
				LoadSession(dialog.FileName);
	}

	private void mnuSubItemClearSession_Click(object sender, EventArgs e)
	{
		lvwFiles.Items.Clear();
	}

	private void mnuSubItemExit_Click(object sender, EventArgs e)
	{
		Close();
	}

	private void mnuSubItemSelectAll_Click(object sender, EventArgs e)
	{
		CheckAll(true);
	}

	private void mnuSubItemUnselectAll_Click(object sender, EventArgs e)
	{
		CheckAll(false);
	}

	private void mnuSubItemRemove_Click(object sender, EventArgs e)
	{
		RemoveChecked();
	}

	private void mnuSubItemRemoveAll_Click(object sender, EventArgs e)
	{
		lvwFiles.Items.Clear();
	}

	private void mnuSubItemVideoEffects_Click(object sender, EventArgs e)
	{
		ChooseEffect();
	}

	private void mnuSubItemSplitFile_Click(object sender, EventArgs e)
	{
		AskSplitPoint();
	}

	private void mnuSubItemExportToPSP_Click(object sender, EventArgs e)
	{
		if (!AnyChecked())
			return;
		string memoryStick = PickFolder("The player's memory stick folder:");
		if (memoryStick != null)
			ExportToPSP(memoryStick);
	}

	private void mnuSubItemSettingsTool_Click(object sender, EventArgs e)
	{
		ShowSettings();
	}

	private void tstripbtnAddFile_Click(object sender, EventArgs e)
	{
		// e.g. "*.avi;*.mpg;…", one pattern for every entry in MediaExtensions.
		string pattern = string.Join(";", MediaExtensions.Select(extension => "*" + extension));
		using (OpenFileDialog dialog = new OpenFileDialog { Multiselect = true, Filter = "Media files|" + pattern })
			if (dialog.ShowDialog(this) == DialogResult.OK)
				AddFiles(dialog.FileNames);
	}

	private void tstripbtnSearchMedia_Click(object sender, EventArgs e)
	{
		string folder = PickFolder("Search this folder and its subfolders for media files:");
		if (folder != null)
			SearchMedia(folder);
	}

	private void tstripbtnStopConversion_Click(object sender, EventArgs e)
	{
		// Convert's loop notices Stopped when an encode fails and ends early.
		encoder.Stop();
	}

	private void tstripbtnRemove_Click(object sender, EventArgs e)
	{
		RemoveChecked();
	}

	private void tstripbtnRemove_EnabledChanged(object sender, EventArgs e)
	{
		mnuSubItemRemove.Enabled = tstripbtnRemove.Enabled;
	}

	private void tstripbtnEffects_Click(object sender, EventArgs e)
	{
		ChooseEffect();
	}

	private void tstripbtnSplit_Click(object sender, EventArgs e)
	{
		AskSplitPoint();
	}

	private void tstripbtnRip_Click(object sender, EventArgs e)
	{
		if (AnyChecked())
			Convert(OutputSettings, DestinationFolder, null);
	}

	private void tstripbtnRip_EnabledChanged(object sender, EventArgs e)
	{
		// Stop is enabled exactly while Rip is disabled, that is, while a conversion runs.
		tstripbtnStopConversion.Enabled = !tstripbtnRip.Enabled;
	}

	private void tstripbtnSettings_Click(object sender, EventArgs e)
	{
		ShowSettings();
	}

	private void tstripbtnHelp_Click(object sender, EventArgs e)
	{
		MessageBox.Show(this, string.Join(Environment.NewLine, new[]
		{
			"Add File: adds media files to the list.",
			"Search Media: adds the media files of a folder and its subfolders.",
			"Stop Conversion: ends the running conversion.",
			"Remove: removes the checked files from the list.",
			"Effects: converts the checked files with a video effect.",
			"Split: splits the first checked file in two at a point in seconds.",
			"Rip: converts the checked files to the format chosen in Settings.",
			"Settings: chooses the output format and its values.",
			"Help: shows this help.",
		}), "Help", MessageBoxButtons.OK, MessageBoxIcon.Information);
	}
}

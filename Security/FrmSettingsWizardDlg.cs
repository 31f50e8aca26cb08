/*
 * Runs a settings dialog where the user picks an output format and adjusts its audio and video
 * encoding values. InitializeComponent builds one header panel and one settings panel per format
 * and registers them by format name in headerPanels and settingsPanels. Selecting a format in
 * lstFormats swaps those two panels into a two-row table. The constructor selects the incoming
 * format and Restore copies its values into the controls; the Settings property reads the controls
 * back into fresh defaults. For 3GPP and MOV, the per-codec tables set which bit rates and
 * frequencies Refill puts in the lists.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;

public partial class FrmSettingsWizardDlg
{
	/// <summary>What one codec allows: bit rates (bits per second) and frequencies, each with its default.</summary>
	private sealed class CodecValues
	{
		/// <summary>
		/// Bit rates in bits per second. Refill shows them in kbps through ConversionSettings.Kbps
		/// and selects the Kbps text of DefaultBitRate in that list.
		/// </summary>
		public int[] BitRates;
		public int DefaultBitRate;
		/// <summary>
		/// Left null in the video tables. Refill reads it only when it is given a frequency list,
		/// so video codecs are refilled with null for that list.
		/// </summary>
		public int[] Frequencies;
		public int DefaultFrequency;
		/// <summary>
		/// Set only for H.263. For 3GPP, the Settings getter copies it into FrameSize, so MPEG-4
		/// yields null.
		/// </summary>
		public string FrameSize;
	}

	/// <summary>
	/// Keys fill the compressor lists and are looked up by the selected text, so each key must
	/// match that text exactly or the indexer throws KeyNotFoundException.
	/// </summary>
	private static readonly Dictionary<string, CodecValues> Audio3GPP = new Dictionary<string, CodecValues>
	{
		{ "AMR-NB", new CodecValues { BitRates = ConversionSettings.AmrNbBitRates, DefaultBitRate = 12200, Frequencies = new[] { 8000 }, DefaultFrequency = 8000 } },
		{ "AAC", new CodecValues { BitRates = new[] { 32000, 48000, 64000, 96000, 128000 }, DefaultBitRate = 64000, Frequencies = new[] { 22050, 44100 }, DefaultFrequency = 22050 } },
	};
	private static readonly Dictionary<string, CodecValues> AudioMOV = new Dictionary<string, CodecValues>
	{
		{ "AAC", new CodecValues { BitRates = new[] { 64000, 96000, 128000, 160000, 192000 }, DefaultBitRate = 128000, Frequencies = new[] { 22050, 44100, 48000 }, DefaultFrequency = 44100 } },
		{ "MP3", new CodecValues { BitRates = new[] { 64000, 96000, 128000, 160000, 192000, 256000, 320000 }, DefaultBitRate = 128000, Frequencies = new[] { 32000, 44100, 48000 }, DefaultFrequency = 44100 } },
	};
	private static readonly Dictionary<string, CodecValues> Video3GPP = new Dictionary<string, CodecValues>
	{
		{ "H.263", new CodecValues { BitRates = new[] { 64000, 128000, 192000, 256000, 384000 }, DefaultBitRate = 128000, FrameSize = "176x144" } },
		{ "MPEG-4", new CodecValues { BitRates = new[] { 128000, 256000, 384000, 512000, 768000 }, DefaultBitRate = 256000 } },
	};
	private static readonly Dictionary<string, CodecValues> VideoMOV = new Dictionary<string, CodecValues>
	{
		{ "H.264", new CodecValues { BitRates = new[] { 256000, 512000, 768000, 1000000, 1500000, 2000000 }, DefaultBitRate = 1000000 } },
		{ "MPEG-4", new CodecValues { BitRates = new[] { 256000, 512000, 768000, 1000000, 1500000 }, DefaultBitRate = 768000 } },
	};
	/// <summary>
	/// Kept as text so the lists show them as they are. The Settings getter parses them with the
	/// invariant culture, e.g. "29.97" to 29.97.
	/// </summary>
	private static readonly string[] FrameRates3GPP = { "10", "15", "25", "29.97" };
	private static readonly string[] FrameRatesMOV = { "15", "23.976", "25", "29.97", "30" };
	private static readonly int[] AudioBitRatesMPEG1 = { 64000, 96000, 128000, 160000, 192000, 224000, 256000, 320000, 384000 };

	internal ListBox lstFormats;
	internal Panel pnlMP4SONYPSPSettings;
	internal Panel pnlVCDNTSCSettings;
	internal Panel pnlMPEG1Settings;
	private Button btnOK;
	private Button btnCancel;
	private static readonly Font HeaderFont = new Font(Control.DefaultFont.FontFamily, 12, FontStyle.Bold);
	/// <summary>
	/// Maps a format name to its panel. Header and Place fill these maps while the form is built,
	/// and the format list's change handler reads them. Add throws on a repeated name, so each
	/// format has at most one of each panel.
	/// </summary>
	private readonly Dictionary<string, Panel> headerPanels = new Dictionary<string, Panel>();
	private readonly Dictionary<string, Panel> settingsPanels = new Dictionary<string, Panel>();

	/// <summary>
	/// InitializeComponent must run first because it creates the controls and fills the panel maps.
	/// Selecting the format then swaps in its panels through the list's change handler, and Restore
	/// overwrites the control defaults with the incoming values.
	/// </summary>
	internal FrmSettingsWizardDlg(ConversionSettings current)
	{
		InitializeComponent();
		lstFormats.SelectedItem = current.Format;
		Restore(current);
	}

	/// <summary>The chosen format with the values that its panel shows.</summary>
	internal ConversionSettings Settings
	{
		get
		{
			// Starts from the format's defaults and overwrites only what the panel lets the user
			// change. Every other format comes back with its defaults.
			ConversionSettings settings = ConversionSettings.ForFormat((string)lstFormats.SelectedItem);
			switch (settings.Format)
			{
				case "3GPP":
					settings.AudioCodec = cboAudioCompressors_3GPP.Text;
					settings.AudioBitRate = BitRate(cboAudioBitRates_3GPP);
					settings.Frequency = int.Parse(cboFrequency_3GPP.Text, CultureInfo.InvariantCulture);
					settings.Channels = rbtnStereo_3GPP.Checked ? 2 : 1;
					settings.VideoCodec = cboVideoCompressors_3GPP.Text;
					settings.VideoBitRate = BitRate(cboVideoBitRates_3GPP);
					settings.FrameRate = double.Parse(cboFrameRate_3GPP.Text, CultureInfo.InvariantCulture);
					// 3GPP takes its frame size from the codec table, not from a control: H.263
					// gives "176x144" and MPEG-4 gives null.
					settings.FrameSize = Video3GPP[settings.VideoCodec].FrameSize;
					break;
				case "MOV":
					settings.AudioCodec = cboAudioCompressors_MOV.Text;
					settings.AudioBitRate = BitRate(cboAudioBitRates_MOV);
					settings.Frequency = int.Parse(cboFrequency_MOV.Text, CultureInfo.InvariantCulture);
					settings.Channels = rbtnStereo_MOV.Checked ? 2 : 1;
					settings.VideoCodec = cboVideoCompressors_MOV.Text;
					settings.VideoBitRate = BitRate(cboVideoBitRate_MOV);
					settings.FrameRate = double.Parse(cboFrameRates_MOV.Text, CultureInfo.InvariantCulture);
					break;
				case "MPEG-1":
					settings.AudioBitRate = BitRate(cboAudioBitrate_MPEG1);
					break;
				case "MPEG-4 iPod":
					settings.FrameSize = cboVideoDimensionsiPOD.Text;
					break;
			}
			return settings;
		}
	}

	private static int BitRate(ComboBox kbps)
	{
		// The text is in kbps and is parsed with the invariant culture. Rounding maps any floating
		// error in the product back to a whole number, so "12.2" gives 12200. Empty text makes
		// double.Parse throw FormatException.
		return (int)Math.Round(double.Parse(kbps.Text, CultureInfo.InvariantCulture) * 1000);
	}

	/// <summary>Shows the values of the settings that the dialog was opened with.</summary>
	private void Restore(ConversionSettings current)
	{
		RadioButton stereo = null, mono = null;
		// Each codec is selected before its bit rate and frequency, so any refill of those lists
		// for the codec happens before the stored values are picked.
		switch (current.Format)
		{
			case "3GPP":
				cboAudioCompressors_3GPP.SelectedItem = current.AudioCodec;
				cboAudioBitRates_3GPP.SelectedItem = ConversionSettings.Kbps(current.AudioBitRate);
				cboFrequency_3GPP.SelectedItem = current.Frequency.ToString(CultureInfo.InvariantCulture);
				cboVideoCompressors_3GPP.SelectedItem = current.VideoCodec;
				cboVideoBitRates_3GPP.SelectedItem = ConversionSettings.Kbps(current.VideoBitRate);
				cboFrameRate_3GPP.SelectedItem = current.FrameRate.ToString(CultureInfo.InvariantCulture);
				stereo = rbtnStereo_3GPP;
				mono = rbtnMono_3GPP;
				break;
			case "MOV":
				cboAudioCompressors_MOV.SelectedItem = current.AudioCodec;
				cboAudioBitRates_MOV.SelectedItem = ConversionSettings.Kbps(current.AudioBitRate);
				cboFrequency_MOV.SelectedItem = current.Frequency.ToString(CultureInfo.InvariantCulture);
				cboVideoCompressors_MOV.SelectedItem = current.VideoCodec;
				cboVideoBitRate_MOV.SelectedItem = ConversionSettings.Kbps(current.VideoBitRate);
				cboFrameRates_MOV.SelectedItem = current.FrameRate.ToString(CultureInfo.InvariantCulture);
				stereo = rbtnStereo_MOV;
				mono = rbtnMono_MOV;
				break;
			case "MPEG-1":
				cboAudioBitrate_MPEG1.SelectedItem = ConversionSettings.Kbps(current.AudioBitRate);
				break;
			case "MPEG-4 iPod":
				cboVideoDimensionsiPOD.SelectedItem = current.FrameSize;
				break;
		}
		// Only 3GPP and MOV have channel buttons. A Channels value other than 1 or 2 leaves both
		// buttons unchecked.
		if (stereo != null)
		{
			stereo.Checked = current.Channels == 2;
			mono.Checked = current.Channels == 1;
		}
	}

	/// <summary>Refills a bit rate list, and a frequency list where one is given, with a codec's values.</summary>
	private static void Refill(ComboBox bitRates, ComboBox frequencies, CodecValues values)
	{
		// Clearing first drops the previous codec's values. Items are Kbps strings, the same form
		// that Restore selects and BitRate parses.
		bitRates.Items.Clear();
		bitRates.Items.AddRange(values.BitRates.Select(ConversionSettings.Kbps).ToArray());
		bitRates.SelectedItem = ConversionSettings.Kbps(values.DefaultBitRate);
		// Video codecs have no frequency list, and their entries leave Frequencies null.
		if (frequencies == null)
			return;
		frequencies.Items.Clear();
		// Uses invariant-culture text so the Settings getter's int.Parse reads it back, e.g. 44100
		// shows as "44100".
		frequencies.Items.AddRange(values.Frequencies.Select(frequency => frequency.ToString(CultureInfo.InvariantCulture)).ToArray());
		frequencies.SelectedItem = values.DefaultFrequency.ToString(CultureInfo.InvariantCulture);
	}

	private void cboAudioCompressors_3GPP_SelectedIndexChanged(object sender, EventArgs e)
	{
		Refill(cboAudioBitRates_3GPP, cboFrequency_3GPP, Audio3GPP[cboAudioCompressors_3GPP.Text]);
		// AMR-NB allows only mono here, so stereo is disabled and mono is forced. Switching back
		// to AAC enables stereo again but leaves mono checked.
		bool amr = cboAudioCompressors_3GPP.Text == "AMR-NB";
		rbtnStereo_3GPP.Enabled = !amr;
		if (amr)
			rbtnMono_3GPP.Checked = true;
	}

	private void cboVideoCompressors_3GPP_SelectedIndexChanged(object sender, EventArgs e)
	{
		Refill(cboVideoBitRates_3GPP, null, Video3GPP[cboVideoCompressors_3GPP.Text]);
	}

	private void cboAudioCompressors_MOV_SelectedIndexChanged(object sender, EventArgs e)
	{
		Refill(cboAudioBitRates_MOV, cboFrequency_MOV, AudioMOV[cboAudioCompressors_MOV.Text]);
	}

	private void cboVideoCompressors_MOV_SelectedIndexChanged(object sender, EventArgs e)
	{
		Refill(cboVideoBitRate_MOV, null, VideoMOV[cboVideoCompressors_MOV.Text]);
	}

	/// <summary>Shows the chosen format's header and settings, and hides the others.</summary>
	private void lstFormats_SelectedIndexChanged(object sender, EventArgs e)
	{
		string format = (string)lstFormats.SelectedItem;
		// Layout is suspended while both rows are swapped, so the table lays out once. Clear only
		// detaches the panels; they stay in the maps for reuse.
		tbpnlSettingInfo.SuspendLayout();
		tbpnlSettingInfo.Controls.Clear();
		Panel panel;
		// A format without an entry leaves that row empty; OGG, for example, has a header but no
		// settings panel. A null selection makes TryGetValue throw ArgumentNullException.
		if (headerPanels.TryGetValue(format, out panel))
			tbpnlSettingInfo.Controls.Add(panel, 0, 0);
		if (settingsPanels.TryGetValue(format, out panel))
			tbpnlSettingInfo.Controls.Add(panel, 0, 1);
		tbpnlSettingInfo.ResumeLayout();
	}

	private static Label Caption(string text)
	{
		return new Label { Text = text, AutoSize = true };
	}

	private static ComboBox Choices(IEnumerable<string> items)
	{
		// DropDownList allows only listed items, so Text is one of them, or empty when nothing is
		// selected.
		ComboBox list = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList, Width = 150 };
		list.Items.AddRange(items.ToArray());
		return list;
	}

	/// <summary>A group box two pixels high, drawn as a line.</summary>
	private static GroupBox Line()
	{
		return new GroupBox { Height = 2 };
	}

	private Panel Header(string format)
	{
		Panel panel = new Panel { Dock = DockStyle.Fill, BackColor = SystemColors.Window };
		// The format name is drawn on every paint instead of being held in a label; the lambda
		// captures format.
		panel.Paint += (sender, e) => e.Graphics.DrawString(format, HeaderFont, SystemBrushes.WindowText, 8, 8);
		headerPanels.Add(format, panel);
		return panel;
	}

	/// <summary>Lays out a format's panel: its caption and line at the top, then its rows.</summary>
	private Panel Place(string format, Panel panel, Label header, GroupBox separator, Control body, params Control[][] rows)
	{
		// Size is set before anything is placed, so widths come from 470x370 and the anchors
		// stretch the controls once the docked panel takes the table's size. With a caption and a
		// separator, top is 8+22+10 = 40, so the body gets bounds (8, 40, 454, 322).
		panel.Size = new Size(470, 370);
		panel.Dock = DockStyle.Fill;
		settingsPanels.Add(format, panel);
		int top = 8;
		if (header != null)
		{
			header.Location = new Point(8, top);
			panel.Controls.Add(header);
			top += 22;
		}
		if (separator != null)
		{
			separator.SetBounds(8, top, panel.Width - 16, 2);
			separator.Anchor = AnchorStyles.Left | AnchorStyles.Top | AnchorStyles.Right;
			panel.Controls.Add(separator);
			top += 10;
		}
		// Rows and body both start at top, and each call in InitializeComponent passes one or the
		// other.
		Rows(panel, top, rows);
		if (body != null)
		{
			body.SetBounds(8, top, panel.Width - 16, panel.Height - top - 8);
			body.Anchor = AnchorStyles.Left | AnchorStyles.Top | AnchorStyles.Right | AnchorStyles.Bottom;
			panel.Controls.Add(body);
		}
		return panel;
	}

	/// <summary>Places each row's controls in three columns: caption, value, unit. A line fills the rest of its row.</summary>
	private static void Rows(Control parent, int top, params Control[][] rows)
	{
		// X positions of the caption, value and unit columns. Each row is 25 pixels tall.
		int[] columns = { 10, 160, 320 };
		foreach (Control[] row in rows)
		{
			for (int column = 0; column < row.Length; column++)
			{
				Control cell = row[column];
				// A null cell leaves its column blank, and later cells keep their own columns.
				if (cell == null)
					continue;
				// Line() makes group boxes two pixels high, which is how lines are told apart
				// here. In a 454-wide group box, a line in column 1 gets x 160 and width
				// 454-160-10 = 284.
				if (cell is GroupBox && cell.Height == 2)
				{
					cell.SetBounds(columns[column], top + 8, parent.Width - columns[column] - 10, 2);
					cell.Anchor = AnchorStyles.Left | AnchorStyles.Top | AnchorStyles.Right;
				}
				else
					cell.Location = new Point(columns[column], top + 3);
				parent.Controls.Add(cell);
			}
			// Empty rows still advance, so Row() adds a 25-pixel gap. The MPEG-1 panel uses this
			// to place its audio group at 8+3*25+3 = 86, below the 60-high video group at 11.
			top += 25;
		}
	}

	/// <summary>
	/// Collects its cells so each call reads as one row of the layout.
	/// </summary>
	private static Control[] Row(params Control[] cells)
	{
		return cells;
	}

	/// <summary>
	/// Builds every format's controls and panels. AMR, WMF, MPEG-4 PSP and VCD NTSC only show
	/// labels made from ConversionSettings.ForFormat defaults, which matches the Settings getter
	/// changing nothing for them. OGG, MP3, M4A, WAV and AVI get headers but no settings panel. The
	/// format list's change handler is attached after its items are added.
	/// </summary>
	private void InitializeComponent()
	{
		ConversionSettings amr = ConversionSettings.ForFormat("AMR"), wmf = ConversionSettings.ForFormat("WMF"), ipod = ConversionSettings.ForFormat("MPEG-4 iPod");
		ConversionSettings psp = ConversionSettings.ForFormat("MPEG-4 PSP"), vcd = ConversionSettings.ForFormat("VCD NTSC"), mpeg1 = ConversionSettings.ForFormat("MPEG-1");

		SuspendLayout();
		tbpnlSettingInfo = new TableLayoutPanel { Location = new Point(150, 0), Size = new Size(490, 420), Anchor = AnchorStyles.Left | AnchorStyles.Top | AnchorStyles.Right | AnchorStyles.Bottom, ColumnCount = 1, RowCount = 2 };
		tbpnlSettingInfo.RowStyles.Add(new RowStyle(SizeType.Absolute, 44));
		tbpnlSettingInfo.RowStyles.Add(new RowStyle(SizeType.Percent, 100));
		tbpnlSettingInfo.ColumnStyles.Add(new ColumnStyle(SizeType.Percent, 100));

		pnlTopHdr_Ogg = Header("OGG");
		pnlTopHdr_MpegVcd = Header("VCD NTSC");
		pnlTopHdr_Mp3 = Header("MP3");
		pnlTopHdr_M4a = Header("M4A");
		pnlTopHdr_Wav = Header("WAV");
		pnlTopHdr_Mpeg1Custom = Header("MPEG-1");
		pnlTopHdr_AVI = Header("AVI");
		pnlTopHdr_Amr = Header("AMR");
		pnlTopHdrWMF = Header("WMF");
		pnlTopHdr_3gp = Header("3GPP");
		pnlTopHdr_Mpeg4Ipod = Header("MPEG-4 iPod");
		pnlTopHdr_Mov = Header("MOV");

		// 3GPP
		pnl3GPPSettings = new Panel();
		lblHeader_3GPP = Caption("3GPP video for mobile phones");
		gbxTopSeparator_3gp = Line();
		gbxCompressorSettings_3GPP = new GroupBox { Text = "Compressor settings", Size = new Size(454, 320) };
		lblAudio_3GPP = Caption("Audio");
		gbxAudioLine_3GPP = Line();
		lblAudioCompressors_3GPP = Caption("Compressor:");
		cboAudioCompressors_3GPP = Choices(Audio3GPP.Keys);
		lblAudioBitRates_3GPP = Caption("Bit rate:");
		cboAudioBitRates_3GPP = Choices(new string[0]);
		lblBitRateUnit3Gpp = Caption("kbps");
		lblFrequency_3GPP = Caption("Frequency:");
		cboFrequency_3GPP = Choices(new string[0]);
		lblAFrequencyUnit3Gpp = Caption("Hz");
		lblChannel_3GPP = Caption("Channels:");
		rbtnMono_3GPP = new RadioButton { Text = "Mono", AutoSize = true, Checked = true };
		rbtnStereo_3GPP = new RadioButton { Text = "Stereo", AutoSize = true };
		gbxVideoLine_3GPP = Line();
		cboVideoCompressors_3GPP = Choices(Video3GPP.Keys);
		cboVideoBitRates_3GPP = Choices(new string[0]);
		lblVBitRateUnit3Gpp = Caption("kbps");
		cboFrameRate_3GPP = Choices(FrameRates3GPP);
		lblVFrameRateUnit3Gpp = Caption("fps");
		Rows(gbxCompressorSettings_3GPP, 18,
			Row(lblAudio_3GPP, gbxAudioLine_3GPP),
			Row(lblAudioCompressors_3GPP, cboAudioCompressors_3GPP),
			Row(lblAudioBitRates_3GPP, cboAudioBitRates_3GPP, lblBitRateUnit3Gpp),
			Row(lblFrequency_3GPP, cboFrequency_3GPP, lblAFrequencyUnit3Gpp),
			Row(lblChannel_3GPP, rbtnMono_3GPP, rbtnStereo_3GPP),
			Row(gbxVideoLine_3GPP),
			Row(null, cboVideoCompressors_3GPP),
			Row(null, cboVideoBitRates_3GPP, lblVBitRateUnit3Gpp),
			Row(null, cboFrameRate_3GPP, lblVFrameRateUnit3Gpp));
		Place("3GPP", pnl3GPPSettings, lblHeader_3GPP, gbxTopSeparator_3gp, gbxCompressorSettings_3GPP);
		cboAudioCompressors_3GPP.SelectedIndex = 0;
		cboVideoCompressors_3GPP.SelectedIndex = 0;
		cboFrameRate_3GPP.SelectedItem = "15";

		// MOV
		pnlMOVSettings = new Panel();
		lblHeader_MOV = Caption("QuickTime movie");
		gbxTopSeparator_MOV = Line();
		gbxCompressorSettings_MOV = new GroupBox { Text = "Compressor settings", Size = new Size(454, 320) };
		lblAudio_MOV = Caption("Audio");
		gbxAudioLine_MOV = Line();
		cboAudioCompressors_MOV = Choices(AudioMOV.Keys);
		cboAudioBitRates_MOV = Choices(new string[0]);
		lblAQTBitRateUnit = Caption("kbps");
		cboFrequency_MOV = Choices(new string[0]);
		lblAQTFreqUnit = Caption("Hz");
		rbtnMono_MOV = new RadioButton { Text = "Mono", AutoSize = true };
		rbtnStereo_MOV = new RadioButton { Text = "Stereo", AutoSize = true, Checked = true };
		cboVideoCompressors_MOV = Choices(VideoMOV.Keys);
		cboVideoBitRate_MOV = Choices(new string[0]);
		lblVQTBitRateUnit = Caption("kbps");
		lblFrameRates_MOV = Caption("Frame rate:");
		cboFrameRates_MOV = Choices(FrameRatesMOV);
		lblVQTFrameRateUnit = Caption("fps");
		Rows(gbxCompressorSettings_MOV, 18,
			Row(lblAudio_MOV, gbxAudioLine_MOV),
			Row(null, cboAudioCompressors_MOV),
			Row(null, cboAudioBitRates_MOV, lblAQTBitRateUnit),
			Row(null, cboFrequency_MOV, lblAQTFreqUnit),
			Row(null, rbtnMono_MOV, rbtnStereo_MOV),
			Row(null, cboVideoCompressors_MOV),
			Row(null, cboVideoBitRate_MOV, lblVQTBitRateUnit),
			Row(lblFrameRates_MOV, cboFrameRates_MOV, lblVQTFrameRateUnit));
		Place("MOV", pnlMOVSettings, lblHeader_MOV, gbxTopSeparator_MOV, gbxCompressorSettings_MOV);
		cboAudioCompressors_MOV.SelectedIndex = 0;
		cboVideoCompressors_MOV.SelectedIndex = 0;
		cboFrameRates_MOV.SelectedItem = "29.97";

		// AMR
		pnlAMRSettings = new Panel();
		lblHeader_AMR = Caption("Adaptive Multi-Rate audio");
		gbxTopSeparator_AMR = Line();
		gbxCompSettings_AMR = new GroupBox { Text = "Compressor settings", Size = new Size(454, 320) };
		lblCompressors_AMR = Caption("Compressor: " + amr.AudioCodec);
		lblBitRates_AMR = Caption("Bit rate: " + ConversionSettings.Kbps(amr.AudioBitRate));
		lblBitrateUnitAMR = Caption("kbps");
		lblFrequency_AMR = Caption("Frequency: " + amr.Frequency);
		lblFreqUnitAMR = Caption("Hz");
		lblChannels_AMR = Caption("Channels:");
		lblMono_AMR = Caption(amr.Channels == 1 ? "Mono" : "Stereo");
		Rows(gbxCompSettings_AMR, 18,
			Row(lblCompressors_AMR),
			Row(lblBitRates_AMR, lblBitrateUnitAMR),
			Row(lblFrequency_AMR, lblFreqUnitAMR),
			Row(lblChannels_AMR, lblMono_AMR));
		Place("AMR", pnlAMRSettings, lblHeader_AMR, gbxTopSeparator_AMR, gbxCompSettings_AMR);

		// WMF
		pnlWMFSettings = new Panel();
		lblHeader_WMF = Caption("Windows Media");
		gbxTopSeparator_WMF = Line();
		lblVideoProfile = Caption("Video: " + wmf.VideoText + Environment.NewLine + "Audio: " + wmf.AudioText);
		Place("WMF", pnlWMFSettings, lblHeader_WMF, gbxTopSeparator_WMF, null, Row(lblVideoProfile));

		// MPEG-4 iPod
		pnlMPEG4IPODSettings = new Panel();
		lblHeader_IPOD = Caption("MPEG-4 for the iPod");
		gbxTopSeparator_Mpeg4Ipod = Line();
		gbxCompressorSettings_MP4IPOD = new GroupBox { Text = "Compressor settings", Size = new Size(454, 320) };
		lblVideo_MP4IPOD = Caption("Video");
		gbxVideoLine_MP4IPOD = Line();
		lblVideoCompressors_MP4IPOD = Caption("Compressor:");
		lblVideoCompressorValue_MP4IPOD = Caption(ipod.VideoCodec);
		lblVideoBitRate_MP4IPOD = Caption("Bit rate:");
		lblBitRateValue_MP4IPOD = Caption(ConversionSettings.Kbps(ipod.VideoBitRate) + " kbps");
		lblDimension_MP4IPOD = Caption("Dimensions:");
		cboVideoDimensionsiPOD = Choices(ConversionSettings.IpodFrameSizes);
		cboVideoDimensionsiPOD.SelectedItem = ipod.FrameSize;
		lblDimensionValue_MP4IPOD = Caption("pixels");
		lblAspectRatio_MP4IPOD = Caption("Aspect ratio:");
		lblAspectRationValue_MP4IPOD = Caption("4:3");
		lblFrameRate_MP4IPOD = Caption("Frame rate:");
		lblFrameRateValue_MP4IPOD = Caption(ipod.FrameRate.ToString(CultureInfo.InvariantCulture) + " fps");
		lblAudio_MP4IPOD = Caption("Audio");
		gbxAudioLine_MP4IPOD = Line();
		lblAudioCompressors_MP4IPOD = Caption("Compressor:");
		lblAudioCompressorValue_MP4IPOD = Caption(ipod.AudioCodec);
		lblAudioBitRate_MP4IPOD = Caption("Bit rate:");
		lblAudioBitRateValue_MP4IPOD = Caption(ConversionSettings.Kbps(ipod.AudioBitRate) + " kbps");
		lblFrequency_MP4IPOD = Caption("Frequency:");
		lblFrequencyValue_MP4IPOD = Caption(ipod.Frequency + " Hz");
		lblChannel_MP4IPOD = Caption("Channels:");
		lblChannelValue_MP4IPOD = Caption(ipod.Channels == 1 ? "Mono" : "Stereo");
		Rows(gbxCompressorSettings_MP4IPOD, 18,
			Row(lblVideo_MP4IPOD, gbxVideoLine_MP4IPOD),
			Row(lblVideoCompressors_MP4IPOD, lblVideoCompressorValue_MP4IPOD),
			Row(lblVideoBitRate_MP4IPOD, lblBitRateValue_MP4IPOD),
			Row(lblDimension_MP4IPOD, cboVideoDimensionsiPOD, lblDimensionValue_MP4IPOD),
			Row(lblAspectRatio_MP4IPOD, lblAspectRationValue_MP4IPOD),
			Row(lblFrameRate_MP4IPOD, lblFrameRateValue_MP4IPOD),
			Row(lblAudio_MP4IPOD, gbxAudioLine_MP4IPOD),
			Row(lblAudioCompressors_MP4IPOD, lblAudioCompressorValue_MP4IPOD),
			Row(lblAudioBitRate_MP4IPOD, lblAudioBitRateValue_MP4IPOD),
			Row(lblFrequency_MP4IPOD, lblFrequencyValue_MP4IPOD),
			Row(lblChannel_MP4IPOD, lblChannelValue_MP4IPOD));
		Place("MPEG-4 iPod", pnlMPEG4IPODSettings, lblHeader_IPOD, gbxTopSeparator_Mpeg4Ipod, gbxCompressorSettings_MP4IPOD);

		// MPEG-4 PSP
		pnlMP4SONYPSPSettings = new Panel();
		lblVideo_MP4SONYPSP = Caption("MPEG-4 for the PSP");
		lblVideoCompressor_MP4SONYPSP = Caption("Video:");
		lblVideoCompressorValue_MP4SONYPSP = Caption(psp.VideoCodec + ", " + psp.FrameSize);
		lblVideoBitrateValue_MP4SONYPSP = Caption(ConversionSettings.Kbps(psp.VideoBitRate) + " kbps");
		lblFrameRate_MP4SONYPSP = Caption("Frame rate:");
		lblFrameRateValue_MP4SONYPSP = Caption(psp.FrameRate.ToString(CultureInfo.InvariantCulture) + " fps");
		lblAudioCompressorsValue_MP4SONYPSP = Caption("Audio: " + psp.AudioCodec);
		lblAudioBitRateValue_MP4SONYPSP = Caption(ConversionSettings.Kbps(psp.AudioBitRate) + " kbps");
		lblFrequencyValue_MP4SONYPSP = Caption(psp.Frequency + " Hz");
		lblChannelValue_MP4SONYPSP = Caption(psp.Channels == 1 ? "Mono" : "Stereo");
		Place("MPEG-4 PSP", pnlMP4SONYPSPSettings, lblVideo_MP4SONYPSP, null, null,
			Row(lblVideoCompressor_MP4SONYPSP, lblVideoCompressorValue_MP4SONYPSP, lblVideoBitrateValue_MP4SONYPSP),
			Row(lblFrameRate_MP4SONYPSP, lblFrameRateValue_MP4SONYPSP),
			Row(lblAudioCompressorsValue_MP4SONYPSP, lblAudioBitRateValue_MP4SONYPSP),
			Row(null, lblFrequencyValue_MP4SONYPSP, lblChannelValue_MP4SONYPSP));

		// VCD NTSC
		pnlVCDNTSCSettings = new Panel();
		lblHeader_VCDNTSC = Caption("Video CD for NTSC players; audio: " + vcd.AudioText);
		lblVideoHeader_VCDNTSC = Caption("Video");
		lblVideoCompressor_VCDNTSC = Caption("Compressor:");
		lblVideoCompressorName_VCDNTSC = Caption(vcd.VideoCodec + ", " + vcd.FrameSize + ", " + ConversionSettings.Kbps(vcd.VideoBitRate) + " kbps");
		lblFrameRateValue_VCDNTSC = Caption(vcd.FrameRate.ToString(CultureInfo.InvariantCulture) + " fps");
		Place("VCD NTSC", pnlVCDNTSCSettings, lblHeader_VCDNTSC, null, null,
			Row(lblVideoHeader_VCDNTSC),
			Row(lblVideoCompressor_VCDNTSC, lblVideoCompressorName_VCDNTSC),
			Row(null, lblFrameRateValue_VCDNTSC));

		// MPEG-1
		pnlMPEG1Settings = new Panel();
		gbxVideoProperties = new GroupBox { Text = "Video properties", Size = new Size(454, 60) };
		lblDimensionHdr_Mpeg1Custom = Caption("Video: " + mpeg1.VideoText);
		Rows(gbxVideoProperties, 18, Row(lblDimensionHdr_Mpeg1Custom));
		gbxAudioProperties = new GroupBox { Text = "Audio: " + mpeg1.AudioCodec, Size = new Size(454, 60) };
		cboAudioBitrate_MPEG1 = Choices(AudioBitRatesMPEG1.Select(ConversionSettings.Kbps));
		cboAudioBitrate_MPEG1.SelectedItem = ConversionSettings.Kbps(mpeg1.AudioBitRate);
		lblBitRateUnitMpeg1 = Caption("kbps");
		Rows(gbxAudioProperties, 18, Row(null, cboAudioBitrate_MPEG1, lblBitRateUnitMpeg1));
		Place("MPEG-1", pnlMPEG1Settings, null, null, null, Row(gbxVideoProperties), Row(), Row(), Row(gbxAudioProperties));

		lstFormats = new ListBox { Dock = DockStyle.Left, Width = 150, IntegralHeight = false };
		lstFormats.Items.AddRange(ConversionSettings.Formats);
		lstFormats.SelectedIndexChanged += lstFormats_SelectedIndexChanged;
		btnOK = new Button { Text = "OK", DialogResult = DialogResult.OK, Anchor = AnchorStyles.Right | AnchorStyles.Bottom, Location = new Point(478, 428) };
		btnCancel = new Button { Text = "Cancel", DialogResult = DialogResult.Cancel, Anchor = AnchorStyles.Right | AnchorStyles.Bottom, Location = new Point(560, 428) };

		ClientSize = new Size(640, 460);
		Controls.Add(btnOK);
		Controls.Add(btnCancel);
		Controls.Add(tbpnlSettingInfo);
		Controls.Add(lstFormats);
		AcceptButton = btnOK;
		CancelButton = btnCancel;
		FormBorderStyle = FormBorderStyle.FixedDialog;
		MaximizeBox = false;
		MinimizeBox = false;
		ShowInTaskbar = false;
		StartPosition = FormStartPosition.CenterParent;
		Text = "Settings";
		ResumeLayout();
	}
}

/*
 * Tests for FrmSettingsWizardDlg. Choosing a codec in the 3GPP or MOV combos refills that format's
 * bit-rate and frequency lists and picks defaults. Choosing an entry in lstFormats leaves only
 * that format's header and settings panels in tbpnlSettingInfo. MainUI.ApplySettings stores the
 * dialog's settings on OK and keeps the earlier ones on Cancel. Session supplies a shown main
 * window and cleans it up afterwards.
 */
using System.Linq;
using System.Windows.Forms;
using Xunit;

public class SettingsDialogTests
{
	/// <summary>
	/// Cast&lt;string&gt; throws InvalidCastException if any item is not a string, so these lists
	/// are expected to hold strings only.
	/// </summary>
	private static string[] Items(ComboBox list)
	{
		return list.Items.Cast<string>().ToArray();
	}

	[Fact]
	public void ChoosingA3GPPCodecRefillsItsLists()
	{
		// The dialog is never shown here, so the test relies on the selection handlers running
		// when SelectedItem is set in code.
		using (FrmSettingsWizardDlg dialog = new FrmSettingsWizardDlg(ConversionSettings.ForFormat("3GPP")))
		{
			dialog.cboAudioCompressors_3GPP.SelectedItem = "AAC";
			Assert.Equal(new[] { "32", "48", "64", "96", "128" }, Items(dialog.cboAudioBitRates_3GPP));
			Assert.Equal(new[] { "22050", "44100" }, Items(dialog.cboFrequency_3GPP));
			Assert.Equal("64", dialog.cboAudioBitRates_3GPP.Text);
			Assert.True(dialog.rbtnStereo_3GPP.Enabled);
			// Stereo is checked first so that the AMR-NB switch below must actively move the
			// choice back to mono and disable stereo.
			dialog.rbtnStereo_3GPP.Checked = true;
			dialog.cboAudioCompressors_3GPP.SelectedItem = "AMR-NB";
			Assert.Equal(new[] { "4.75", "5.15", "5.9", "6.7", "7.4", "7.95", "10.2", "12.2" }, Items(dialog.cboAudioBitRates_3GPP));
			Assert.Equal(new[] { "8000" }, Items(dialog.cboFrequency_3GPP));
			Assert.True(dialog.rbtnMono_3GPP.Checked && !dialog.rbtnStereo_3GPP.Enabled);
			dialog.cboVideoCompressors_3GPP.SelectedItem = "MPEG-4";
			Assert.Equal(new[] { "128", "256", "384", "512", "768" }, Items(dialog.cboVideoBitRates_3GPP));
			Assert.Equal("256", dialog.cboVideoBitRates_3GPP.Text);
			// MPEG-4 leaves FrameSize unset, while H.263 below fixes it at 176x144.
			Assert.Null(dialog.Settings.FrameSize);
			dialog.cboVideoCompressors_3GPP.SelectedItem = "H.263";
			Assert.Equal(new[] { "64", "128", "192", "256", "384" }, Items(dialog.cboVideoBitRates_3GPP));
			Assert.Equal("176x144", dialog.Settings.FrameSize);
		}
	}

	[Fact]
	public void ChoosingAMOVCodecRefillsItsLists()
	{
		using (FrmSettingsWizardDlg dialog = new FrmSettingsWizardDlg(ConversionSettings.ForFormat("MOV")))
		{
			dialog.cboAudioCompressors_MOV.SelectedItem = "MP3";
			Assert.Equal(new[] { "64", "96", "128", "160", "192", "256", "320" }, Items(dialog.cboAudioBitRates_MOV));
			Assert.Equal(new[] { "32000", "44100", "48000" }, Items(dialog.cboFrequency_MOV));
			dialog.cboAudioCompressors_MOV.SelectedItem = "AAC";
			Assert.Equal(new[] { "64", "96", "128", "160", "192" }, Items(dialog.cboAudioBitRates_MOV));
			Assert.Equal(new[] { "22050", "44100", "48000" }, Items(dialog.cboFrequency_MOV));
			// After switching from MP3 to AAC, 44100 is expected as the selected default, and it
			// appears in both lists.
			Assert.Equal("44100", dialog.cboFrequency_MOV.Text);
			dialog.cboVideoCompressors_MOV.SelectedItem = "MPEG-4";
			Assert.Equal(new[] { "256", "512", "768", "1000", "1500" }, Items(dialog.cboVideoBitRate_MOV));
			Assert.Equal("768", dialog.cboVideoBitRate_MOV.Text);
			dialog.cboVideoCompressors_MOV.SelectedItem = "H.264";
			Assert.Equal(new[] { "256", "512", "768", "1000", "1500", "2000" }, Items(dialog.cboVideoBitRate_MOV));
			Assert.Equal("1000", dialog.cboVideoBitRate_MOV.Text);
		}
	}

	[Fact]
	public void ChoosingAFormatShowsItsPanelsAlone()
	{
		using (Session session = new Session())
		using (FrmSettingsWizardDlg dialog = new FrmSettingsWizardDlg(session.Ui.OutputSettings))
		{
			// The dialog is shown with the main window as owner because Control.Visible reports
			// false for a control whose parent is not visible, so the later visibility checks need
			// it on screen.
			dialog.Show(session.Ui);
			Assert.Equal(ConversionSettings.DefaultFormat, dialog.lstFormats.SelectedItem);
			var panels = new[]
			{
				new { Format = "3GPP", Header = dialog.pnlTopHdr_3gp, Settings = dialog.pnl3GPPSettings },
				new { Format = "MOV", Header = dialog.pnlTopHdr_Mov, Settings = dialog.pnlMOVSettings },
				new { Format = "AMR", Header = dialog.pnlTopHdr_Amr, Settings = dialog.pnlAMRSettings },
				new { Format = "WMF", Header = dialog.pnlTopHdrWMF, Settings = dialog.pnlWMFSettings },
				new { Format = "MPEG-4 iPod", Header = dialog.pnlTopHdr_Mpeg4Ipod, Settings = dialog.pnlMPEG4IPODSettings },
				new { Format = "MPEG-4 PSP", Header = (Panel)null, Settings = dialog.pnlMP4SONYPSPSettings },
				new { Format = "VCD NTSC", Header = dialog.pnlTopHdr_MpegVcd, Settings = dialog.pnlVCDNTSCSettings },
				new { Format = "MPEG-1", Header = dialog.pnlTopHdr_Mpeg1Custom, Settings = dialog.pnlMPEG1Settings },
				new { Format = "OGG", Header = dialog.pnlTopHdr_Ogg, Settings = (Panel)null },
				new { Format = "MP3", Header = dialog.pnlTopHdr_Mp3, Settings = (Panel)null },
				new { Format = "M4A", Header = dialog.pnlTopHdr_M4a, Settings = (Panel)null },
				new { Format = "WAV", Header = dialog.pnlTopHdr_Wav, Settings = (Panel)null },
				new { Format = "AVI", Header = dialog.pnlTopHdr_AVI, Settings = (Panel)null },
			};
			foreach (var chosen in panels)
			{
				dialog.lstFormats.SelectedItem = chosen.Format;
				// DoEvents lets the panel swap and layout finish before the container's children
				// are compared.
				Application.DoEvents();
				// Order matters: header first, then settings, with nulls dropped. MPEG-4 PSP has
				// no header, and the audio-only formats plus AVI have no settings panel, so they
				// expect one control.
				Assert.Equal(new[] { chosen.Header, chosen.Settings }.Where(panel => panel != null), dialog.tbpnlSettingInfo.Controls.Cast<Control>());
				if (chosen.Settings != null)
					Assert.All(chosen.Settings.Controls.Cast<Control>(), control => Assert.True(control.Visible, control.Text));
				Assert.Equal(chosen.Format, dialog.Settings.Format);
			}
		}
	}

	[Fact]
	public void OKKeepsTheChosenValuesAndCancelTheEarlierOnes()
	{
		using (Session session = new Session())
		{
			// No using block here, because the variable is reassigned to a second dialog and each
			// one is disposed explicitly.
			FrmSettingsWizardDlg dialog = new FrmSettingsWizardDlg(session.Ui.OutputSettings);
			dialog.lstFormats.SelectedItem = "MOV";
			dialog.cboAudioCompressors_MOV.SelectedItem = "MP3";
			dialog.cboFrameRates_MOV.SelectedItem = "25";
			dialog.rbtnMono_MOV.Checked = true;
			session.Ui.ApplySettings(DialogResult.OK, dialog.Settings);
			dialog.Dispose();

			dialog = new FrmSettingsWizardDlg(session.Ui.OutputSettings);
			Assert.Equal("MOV", dialog.lstFormats.SelectedItem);
			Assert.Equal("MP3", dialog.cboAudioCompressors_MOV.Text);
			Assert.Equal("25", dialog.cboFrameRates_MOV.Text);
			Assert.True(dialog.rbtnMono_MOV.Checked);
			dialog.lstFormats.SelectedItem = "WAV";
			// Cancel must discard the switch to WAV, so the MOV choices made before must survive.
			session.Ui.ApplySettings(DialogResult.Cancel, dialog.Settings);
			dialog.Dispose();

			ConversionSettings next = session.Ui.OutputSettings;
			// Boxed values are compared by type and value, so FrameRate must be the double 25.0
			// and mono must read as 1 channel.
			Assert.Equal(new object[] { "MOV", "MP3", 25.0, 1 }, new object[] { next.Format, next.AudioCodec, next.FrameRate, next.Channels });

			session.Ui.ApplySettings(DialogResult.OK, ConversionSettings.ForFormat("WMF"));
			using (dialog = new FrmSettingsWizardDlg(session.Ui.OutputSettings))
			{
				dialog.Show(session.Ui);
				Application.DoEvents();
				Assert.Equal("WMF", dialog.lstFormats.SelectedItem);
				// Checks that the list is scrolled to its top after showing, with WMF still
				// selected.
				Assert.Equal(0, dialog.lstFormats.TopIndex);
			}
		}
	}
}

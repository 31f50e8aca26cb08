/*
 * Drives MainUI end to end: each test gets a clip from a Session, triggers a rip, split, effect or
 * export, and waits with WaitForConversion where the work runs in the background. It then checks
 * the written files through Session.Probe's stream summaries and the status text. Converted
 * rebuilds each expected path from the clip's base name in MainUI.DestinationFolder, and the GUID
 * clip names keep the tests' outputs apart in that shared folder.
 */
using System;
using System.IO;
using System.Threading;
using System.Windows.Forms;
using Xunit;

public class ConversionTests
{
	/// <summary>
	/// Example: clip abc.mp4 with suffix "_2.mp3" gives abc_2.mp3 in the destination folder.
	/// </summary>
	private static string Converted(string clip, string suffix)
	{
		return Path.Combine(MainUI.DestinationFolder, Path.GetFileNameWithoutExtension(clip) + suffix);
	}

	[Fact]
	public void RipConvertsToTheFormatConfirmedInSettings()
	{
		using (Session session = new Session())
		{
			string clip = session.Clip(Guid.NewGuid().ToString("N") + ".mp4", 2);
			FrmSettingsWizardDlg dialog = new FrmSettingsWizardDlg(session.Ui.OutputSettings);
			// Each rip selects the format in the one dialog and applies its whole Settings, so the
			// 3GPP codec choices below still hold for the later 3GPP rip.
			void Rip(string format)
			{
				dialog.lstFormats.SelectedItem = format;
				session.Ui.ApplySettings(DialogResult.OK, dialog.Settings);
				session.Ui.tstripbtnRip.PerformClick();
				session.WaitForConversion();
			}
			dialog.cboAudioCompressors_3GPP.SelectedItem = "AMR-NB";
			dialog.cboVideoCompressors_3GPP.SelectedItem = "H.263";
			Rip("3GPP");
			Assert.Equal("codec_name=h263|width=176|height=144\ncodec_name=amr_nb|sample_rate=8000|channels=1", Session.Probe(Converted(clip, ".3gp")));

			Rip("MP3");
			Assert.Equal("codec_name=mp3|sample_rate=44100|channels=2", Session.Probe(Converted(clip, ".mp3")));

			Rip("AMR");
			Assert.Equal("codec_name=amr_nb|sample_rate=8000|channels=1", Session.Probe(Converted(clip, ".amr")));
			Assert.Equal(3, session.Ui.ConvertedFiles.Count);

			// The converted MP3 ripped again beside its source: neither overwrites the other, and the listed MP3 stays.
			session.Ui.AddFiles(new[] { Converted(clip, ".mp3") });
			Rip("MP3");
			Assert.Equal("Converted 2 of 2 files into " + MainUI.DestinationFolder, session.Status);
			// The clip's earlier .mp3 is now itself a source, so the two new MP3s take the _2 and
			// _3 names instead of replacing it.
			Assert.True(File.Exists(Converted(clip, ".mp3")) && File.Exists(Converted(clip, "_2.mp3")) && File.Exists(Converted(clip, "_3.mp3")));

			// Audio alone to 3GPP.
			session.Ui.lvwFiles.Items[0].Checked = false;
			Rip("3GPP");
			Assert.Equal("codec_name=amr_nb|sample_rate=8000|channels=1", Session.Probe(Converted(clip, ".3gp")));
			dialog.Dispose();
		}
	}

	[Fact]
	public void StopEndsTheRunningConversionAndLeavesNoOutput()
	{
		using (Session session = new Session())
		{
			string clip = session.Clip(Guid.NewGuid().ToString("N") + ".mp4", 60, "640x480");
			session.Ui.ApplySettings(DialogResult.OK, ConversionSettings.ForFormat("MOV"));
			session.Ui.tstripbtnRip.PerformClick();
			Assert.True(session.Ui.tstripbtnStopConversion.Enabled);
			Assert.False(session.Ui.tstripbtnRip.Enabled || session.Ui.tstripbtnRemove.Enabled || session.Ui.mnuSubItemRemove.Enabled);
			// A split while converting is refused with a status message.
			session.Ui.SplitFile("1");
			Assert.Equal("A conversion is running.", session.Status);
			// Stop is clicked only once the .mov exists, so the check below proves partial output
			// is removed; IsCompleted ends the wait if the encode finishes first.
			while (!File.Exists(Converted(clip, ".mov")) && !session.Ui.Conversion.IsCompleted)
				Thread.Sleep(20);
			session.Ui.tstripbtnStopConversion.PerformClick();
			session.WaitForConversion();
			Assert.False(File.Exists(Converted(clip, ".mov")));
			Assert.Empty(session.Ui.ConvertedFiles);
			Assert.True(session.Ui.tstripbtnRip.Enabled && session.Ui.tstripbtnRemove.Enabled && session.Ui.mnuSubItemRemove.Enabled);
			Assert.False(session.Ui.tstripbtnStopConversion.Enabled);
		}
	}

	[Fact]
	public void AnEffectIsAppliedToTheConvertedFile()
	{
		using (Session session = new Session())
		{
			string clip = session.Clip(Guid.NewGuid().ToString("N") + ".mp4", 1);
			// A quarter turn swaps the picture's sides, hence 240 wide by 320 high; StartsWith
			// ignores the audio line after it.
			session.Ui.Convert(session.Ui.OutputSettings, MainUI.DestinationFolder, "rotate 90");
			session.WaitForConversion();
			Assert.StartsWith("codec_name=mpeg4|width=240|height=320", Session.Probe(Converted(clip, "_rotate90.avi")));
		}
	}

	[Fact]
	public void SplitWritesBothPartsAndRefusesABadPoint()
	{
		using (Session session = new Session())
		{
			string clip = session.Clip(Guid.NewGuid().ToString("N") + ".mp4", 3);
			// "soon" does not parse, while "0" and "-2" parse but are not above zero.
			foreach (string bad in new[] { "soon", "0", "-2" })
			{
				session.Ui.SplitFile(bad);
				Assert.Equal("The split point must be a number of seconds above zero.", session.Status);
				Assert.False(File.Exists(Converted(clip, "_1.mp4")));
			}
			// No wait follows, so the split must be finished when SplitFile returns, and each part
			// must keep the source's stream layout.
			session.Ui.SplitFile("1.5");
			string streams = Session.Probe(clip);
			Assert.Equal(streams, Session.Probe(Converted(clip, "_1.mp4")));
			Assert.Equal(streams, Session.Probe(Converted(clip, "_2.mp4")));
		}
	}

	[Fact]
	public void ExportToPSPWritesIntoVideoAndCopyConvertedCopiesIt()
	{
		using (Session session = new Session())
		{
			string clip = session.Clip(Guid.NewGuid().ToString("N") + ".mp4", 1, "640x480");
			string stick = Path.Combine(session.Folder, "stick"), copies = Path.Combine(session.Folder, "copies");
			Directory.CreateDirectory(stick);
			Directory.CreateDirectory(copies);
			session.Ui.ExportToPSP(stick);
			session.WaitForConversion();
			string exported = Path.Combine(stick, "VIDEO", Path.GetFileNameWithoutExtension(clip) + ".mp4");
			Assert.Equal("codec_name=mpeg4|width=320|height=240\ncodec_name=aac|sample_rate=48000|channels=2", Session.Probe(exported));
			session.Ui.CopyConverted(copies);
			Assert.Equal(new[] { Path.Combine(copies, Path.GetFileName(exported)) }, Directory.GetFiles(copies));
			// Copying into the folder that holds the exported file makes source and target one
			// path; equal lengths show the file survived.
			session.Ui.CopyConverted(Path.Combine(stick, "VIDEO"));
			Assert.Equal(new FileInfo(Path.Combine(copies, Path.GetFileName(exported))).Length, new FileInfo(exported).Length);
		}
	}

	[Fact]
	public void OpenDestinationHandsTheFolderToTheFileManager()
	{
		using (Session session = new Session())
		{
			string log = Path.Combine(session.Folder, "xdg-open.log");
			// A program in the stubs folder now comes first on PATH; the test expects the opened
			// folder in the file named by XDG_OPEN_LOG.
			string stubs = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs"));
			Environment.SetEnvironmentVariable("PATH", stubs + Path.PathSeparator + Environment.GetEnvironmentVariable("PATH"));
			Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log);
			session.Ui.mnuSubItemOpenDestination.PerformClick();
			// The opener runs apart from the test, so the log is polled up to 250 times at 20 ms,
			// about five seconds.
			for (int wait = 0; wait < 250 && !File.Exists(log); wait++)
				Thread.Sleep(20);
			Assert.Equal(MainUI.DestinationFolder, File.ReadAllText(log).Trim());
		}
	}
}

using System;
using System.Diagnostics;
using System.IO;
using System.Threading;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

/// <summary>A main window as Main creates it, with a folder of its own; both go at the end of a test.</summary>
internal sealed class Session : IDisposable
{
	public readonly MainUI Ui = new MainUI();
	public readonly string Folder = Path.Combine(Path.GetTempPath(), "security-tests-" + Guid.NewGuid().ToString("N"));

	public Session()
	{
		Directory.CreateDirectory(Folder);
		Ui.Show();
		Application.DoEvents();
	}

	public string Status
	{
		get { return Ui.stsStrip_LblFilesSourcePathName.Text; }
	}

	public string File(string name)
	{
		string path = Path.Combine(Folder, name);
		Directory.CreateDirectory(Path.GetDirectoryName(path));
		System.IO.File.WriteAllText(path, "");
		return path;
	}

	/// <summary>A clip of test pattern and tone, made with ffmpeg and added to the list.</summary>
	public string Clip(string name, int seconds, string size = "320x240")
	{
		string path = Path.Combine(Folder, name);
		Assert.Equal("", Run("ffmpeg", "-y -nostdin -v error -f lavfi -i testsrc=d=" + seconds + ":s=" + size + ":r=30 -f lavfi -i sine=d=" + seconds
			+ " -c:v mpeg4 -c:a aac -shortest \"" + path + "\""));
		Ui.AddFiles(new[] { path });
		return path;
	}

	/// <summary>Each stream of a file as ffprobe gives it, e.g. "codec_name=h263|width=176|height=144".</summary>
	public static string Probe(string file)
	{
		return Run("ffprobe", "-v error -show_entries stream=codec_name,width,height,sample_rate,channels -of compact=p=0 \"" + file + "\"");
	}

	public void WaitForConversion()
	{
		while (!Ui.Conversion.IsCompleted)
		{
			Application.DoEvents();
			Thread.Sleep(20);
		}
		Application.DoEvents();
	}

	private static string Run(string program, string arguments)
	{
		ProcessStartInfo start = new ProcessStartInfo(program, arguments) { UseShellExecute = false, RedirectStandardOutput = true };
		using (Process process = Process.Start(start))
		{
			string output = process.StandardOutput.ReadToEnd();
			process.WaitForExit();
			return output.Trim();
		}
	}

	public void Dispose()
	{
		WaitForConversion();
		foreach (string file in Ui.ConvertedFiles)
			System.IO.File.Delete(file);
		if (!Ui.IsDisposed)
			Ui.Close();
		Directory.Delete(Folder, true);
	}
}

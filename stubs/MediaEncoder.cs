// Stand-in for the Windows media framework that the shipped program encodes through, which these
// machines lack. It hands each conversion to Debian's ffmpeg, and AMR-NB audio, which that ffmpeg
// cannot encode, to sox (libsox-fmt-all, libopencore-amrnb0).
using System;
using System.Diagnostics;
using System.Globalization;
using System.IO;

internal sealed class MediaEncoder
{
	private readonly object sync = new object();
	private Process running;
	private bool stopped;

	internal bool Stopped
	{
		get { lock (sync) return stopped; }
	}

	internal void Reset()
	{
		lock (sync) stopped = false;
	}

	/// <summary>Ends the running encode; nothing more starts until Reset.</summary>
	internal void Stop()
	{
		lock (sync)
		{
			stopped = true;
			try { if (running != null) running.Kill(); }
			catch (InvalidOperationException) { }
		}
	}

	/// <summary>Writes target from source with the settings; false when it failed or was stopped.</summary>
	internal bool Encode(string source, string target, ConversionSettings s)
	{
		if (s.AudioCodec != "AMR-NB")
			return Run("ffmpeg", Input(source) + Video(s) + Audio(s) + Quote(target));
		string wav = Path.Combine(Path.GetTempPath(), Guid.NewGuid() + ".wav"), amr = Path.ChangeExtension(wav, ".amr");
		try
		{
			string mode = Array.IndexOf(ConversionSettings.AmrNbBitRates, s.AudioBitRate).ToString(CultureInfo.InvariantCulture);
			if (!Run("ffmpeg", Input(source) + "-vn -ac 1 -ar 8000 " + Quote(wav)))
				return false;
			if (!Run("sox", Quote(wav) + " -t amr-nb -r 8000 -c 1 -C " + mode + " " + Quote(s.VideoCodec == null ? target : amr)))
				return false;
			return s.VideoCodec == null
				|| Run("ffmpeg", Input(source) + "-i " + Quote(amr) + " -map 0:v? -map 1:a " + Video(s) + "-c:a copy " + Quote(target));
		}
		finally
		{
			File.Delete(wav);
			File.Delete(amr);
		}
	}

	/// <summary>Copies source's streams before and after the point (seconds) into two files.</summary>
	internal bool Split(string source, double point, string first, string second)
	{
		string at = Number(point);
		return Run("ffmpeg", Input(source) + "-t " + at + " -map 0 -c copy " + Quote(first))
			&& Run("ffmpeg", "-y -nostdin -v error -ss " + at + " -i " + Quote(source) + " -map 0 -c copy " + Quote(second));
	}

	private static string Input(string source)
	{
		return "-y -nostdin -v error -i " + Quote(source) + " ";
	}

	private static string Video(ConversionSettings s)
	{
		if (s.VideoCodec == null)
			return "-vn ";
		return "-c:v " + Encoder(s.VideoCodec) + " -b:v " + s.VideoBitRate + " "
			+ (s.FrameRate > 0 ? "-r " + Number(s.FrameRate) + " " : "")
			+ (s.FrameSize != null ? "-s " + s.FrameSize + " " : "")
			+ (s.Effect != null ? "-vf " + Filter(s.Effect) + " " : "");
	}

	private static string Audio(ConversionSettings s)
	{
		return "-c:a " + Encoder(s.AudioCodec) + (s.AudioCodec == "PCM" ? "" : " -b:a " + s.AudioBitRate) + " -ar " + s.Frequency + " -ac " + s.Channels + " ";
	}

	private static string Encoder(string codec)
	{
		switch (codec)
		{
			case "H.263": return "h263";
			case "MPEG-4": return "mpeg4";
			case "H.264": return "libx264";
			case "MPEG-1": return "mpeg1video";
			case "WMV": return "wmv2";
			case "AAC": return "aac";
			case "MP3": return "libmp3lame";
			case "MP2": return "mp2";
			case "PCM": return "pcm_s16le";
			case "Vorbis": return "libvorbis";
			case "WMA": return "wmav2";
		}
		throw new ArgumentException("Unknown codec: " + codec, "codec");
	}

	private static string Filter(string effect)
	{
		switch (effect)
		{
			case "grayscale": return "hue=s=0";
			case "flip horizontal": return "hflip";
			case "flip vertical": return "vflip";
			case "rotate 90": return "transpose=clock";
		}
		throw new ArgumentException("Unknown effect: " + effect, "effect");
	}

	private static string Number(double value)
	{
		return value.ToString(CultureInfo.InvariantCulture);
	}

	private static string Quote(string path)
	{
		return "\"" + path.Replace("\\", "\\\\").Replace("\"", "\\\"") + "\"";
	}

	private bool Run(string program, string arguments)
	{
		Process process;
		lock (sync)
		{
			if (stopped)
				return false;
			process = running = Process.Start(new ProcessStartInfo(program, arguments) { UseShellExecute = false });
		}
		process.WaitForExit();
		lock (sync)
		{
			running = null;
			return process.ExitCode == 0 && !stopped;
		}
	}
}

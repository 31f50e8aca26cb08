/*
 * Builds the settings for a chosen output format and turns them into text for display. ForFormat
 * maps a format name to a new object. The constructor fills the audio values, and for video
 * formats the chained Video call fills the video values. Audio-only formats keep the field
 * defaults of a null codec and zero rates. Copy gives a caller an object to edit without touching
 * anyone else's, and AudioText and VideoText format the current values.
 */
using System;
using System.Globalization;

/// <summary>
/// The output format and values of one conversion. ForFormat holds each format's fixed values and
/// defaults in one place: the settings dialog shows them and the conversion uses them.
/// </summary>
internal sealed class ConversionSettings
{
	/// <summary>
	/// Each name here has a matching case in ForFormat, so a name added here without a case makes
	/// ForFormat throw.
	/// </summary>
	internal static readonly string[] Formats = { "3GPP", "AMR", "AVI", "M4A", "MOV", "MP3", "MPEG-1", "MPEG-4 iPod", "MPEG-4 PSP", "OGG", "VCD NTSC", "WAV", "WMF" };
	internal const string DefaultFormat = "AVI";
	/// <summary>
	/// The 3GPP and AMR defaults use 12200, which is the last entry here.
	/// </summary>
	internal static readonly int[] AmrNbBitRates = { 4750, 5150, 5900, 6700, 7400, 7950, 10200, 12200 };
	internal static readonly string[] IpodFrameSizes = { "320x240", "640x480" };

	public string Format;
	public string Extension;
	public string AudioCodec;
	public string VideoCodec;       // null: no video
	public int AudioBitRate;        // bits per second
	public int VideoBitRate;        // bits per second
	public int Frequency;           // Hz
	public int Channels;
	public double FrameRate;        // 0: the source's
	public string FrameSize;        // null: the source's
	public string Effect;           // null: none

	/// <summary>
	/// The constructor is private, so ForFormat is the only way to create settings, and the video
	/// fields keep their defaults until Video runs.
	/// </summary>
	private ConversionSettings(string format, string extension, string audioCodec, int audioBitRate, int frequency, int channels)
	{
		Format = format;
		Extension = extension;
		AudioCodec = audioCodec;
		AudioBitRate = audioBitRate;
		Frequency = frequency;
		Channels = channels;
	}

	/// <summary>
	/// Returns this so it can chain onto the constructor inside one return expression.
	/// </summary>
	private ConversionSettings Video(string codec, int bitRate, double frameRate, string frameSize)
	{
		VideoCodec = codec;
		VideoBitRate = bitRate;
		FrameRate = frameRate;
		FrameSize = frameSize;
		return this;
	}

	/// <summary>
	/// A shallow copy is enough here because every field is a value type or an immutable string, so
	/// changing the copy leaves the original as it was.
	/// </summary>
	internal ConversionSettings Copy()
	{
		return (ConversionSettings)MemberwiseClone();
	}

	internal static ConversionSettings ForFormat(string format)
	{
		switch (format)
		{
			case "3GPP": return new ConversionSettings(format, "3gp", "AMR-NB", 12200, 8000, 1).Video("H.263", 128000, 15, "176x144");
			case "AMR": return new ConversionSettings(format, "amr", "AMR-NB", 12200, 8000, 1);
			case "AVI": return new ConversionSettings(format, "avi", "MP3", 128000, 44100, 2).Video("MPEG-4", 1000000, 0, null);
			case "M4A": return new ConversionSettings(format, "m4a", "AAC", 128000, 44100, 2);
			case "MOV": return new ConversionSettings(format, "mov", "AAC", 128000, 44100, 2).Video("H.264", 1000000, 29.97, null);
			case "MP3": return new ConversionSettings(format, "mp3", "MP3", 128000, 44100, 2);
			case "MPEG-1": return new ConversionSettings(format, "mpg", "MP2", 224000, 44100, 2).Video("MPEG-1", 1150000, 29.97, null);
			case "MPEG-4 iPod": return new ConversionSettings(format, "mp4", "AAC", 128000, 44100, 2).Video("MPEG-4", 768000, 29.97, IpodFrameSizes[0]);
			case "MPEG-4 PSP": return new ConversionSettings(format, "mp4", "AAC", 128000, 48000, 2).Video("MPEG-4", 768000, 29.97, "320x240");
			case "OGG": return new ConversionSettings(format, "ogg", "Vorbis", 128000, 44100, 2);
			case "VCD NTSC": return new ConversionSettings(format, "mpg", "MP2", 224000, 44100, 2).Video("MPEG-1", 1150000, 29.97, "352x240");
			case "WAV": return new ConversionSettings(format, "wav", "PCM", 1411200, 44100, 2);
			case "WMF": return new ConversionSettings(format, "wmv", "WMA", 128000, 44100, 2).Video("WMV", 500000, 29.97, "320x240");
		}
		// Reached for any name without a case, including null, because a switch on a null string
		// matches no case.
		throw new ArgumentException("Unknown format: " + format, "format");
	}

	internal static string Kbps(int bitsPerSecond)
	{
		// The invariant culture always uses a dot as the separator, so 12200 gives "12.2" and
		// 128000 gives "128".
		return (bitsPerSecond / 1000.0).ToString(CultureInfo.InvariantCulture);
	}

	internal string AudioText
	{
		// Any channel count other than 1 shows as stereo. For AMR the text is "AMR-NB, 12.2 kbps,
		// 8000 Hz, mono".
		get { return AudioCodec + ", " + Kbps(AudioBitRate) + " kbps, " + Frequency + " Hz, " + (Channels == 1 ? "mono" : "stereo"); }
	}

	internal string VideoText
	{
		// A null FrameSize shows as "source size". For AVI the text is "MPEG-4, source size, 0
		// fps, 1000 kbps".
		get { return VideoCodec + ", " + (FrameSize ?? "source size") + ", " + FrameRate.ToString(CultureInfo.InvariantCulture) + " fps, " + Kbps(VideoBitRate) + " kbps"; }
	}
}

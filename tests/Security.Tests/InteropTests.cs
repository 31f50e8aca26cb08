/*
 * Pins the behavior of the interop helpers: HandleHolder's stored handle and player state, and
 * GetShortPathName's return values and last-error code.
 */
using System;
using System.IO;
using System.Runtime.InteropServices;
using System.Text;
using DSMediaPlayerCore;
using Interop.Handles;
using PathInterop;
using Xunit;

public class InteropTests
{
	[Fact]
	public void HandleHolderGivesDefaultsUntilSetThenWhatWasSet()
	{
		HandleHolder holder = new HandleHolder();
		Assert.Equal(IntPtr.Zero, holder.GetHandle());
		Assert.Equal(PlayerState.None, holder.GetStateValue());
		holder.SetHandle(new IntPtr(42));
		holder.SetStateValue(PlayerState.Paused);
		Assert.Equal(new IntPtr(42), holder.GetHandle());
		Assert.Equal(PlayerState.Paused, holder.GetStateValue());
	}

	[Fact]
	public void ShortPathOfAnExistingFileIsThePathItself()
	{
		string file = Path.GetTempFileName();
		try
		{
			StringBuilder shortPath = new StringBuilder(260);
			// On success the result is the length of the written path, without its terminating
			// null.
			Assert.Equal(file.Length, ShortPathNative.GetShortPathName(file, shortPath, shortPath.Capacity));
			Assert.Equal(file, shortPath.ToString());
			StringBuilder tooSmall = new StringBuilder(4);
			// When the buffer is too small the result is the size needed, counting the terminating
			// null, hence file.Length + 1.
			Assert.Equal(file.Length + 1, ShortPathNative.GetShortPathName(file, tooSmall, tooSmall.Capacity));
			// The non-ASCII name checks that the path comes back unchanged through the marshaled
			// string.
			string named = file + "-M\u00fasica";
			File.Move(file, named);
			file = named;
			Assert.Equal(file.Length, ShortPathNative.GetShortPathName(file, shortPath, shortPath.Capacity));
			Assert.Equal(file, shortPath.ToString());
		}
		finally
		{
			File.Delete(file);
		}
	}

	[Fact]
	public void ShortPathOfAMissingPathFailsWithFileNotFound()
	{
		StringBuilder shortPath = new StringBuilder(260);
		Assert.Equal(0, ShortPathNative.GetShortPathName(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString()), shortPath, shortPath.Capacity));
		// 2 is the Win32 code ERROR_FILE_NOT_FOUND.
		Assert.Equal(2, Marshal.GetLastWin32Error());
	}
}

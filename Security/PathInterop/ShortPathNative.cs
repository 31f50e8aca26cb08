/*
 * Exposes the Windows short (8.3) path lookup to managed code through a static P/Invoke on a class
 * that cannot be instantiated.
 */
namespace PathInterop {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;
    using System.Text;

    [SuppressUnmanagedCodeSecurity]
    internal sealed class ShortPathNative
    {
        /// <summary>
        /// Returns characters written, the required size if bufferSize is too small, or zero with
        /// the Win32 error set.
        /// </summary>
        [DllImport("kernel32.dll", EntryPoint="GetShortPathName", CharSet=CharSet.Unicode, SetLastError=true, BestFitMapping=false, ThrowOnUnmappableChar=true)]
        public static extern int GetShortPathName(string longPath, [MarshalAs(UnmanagedType.LPTStr)] StringBuilder shortPath, [MarshalAs(UnmanagedType.U4)] int bufferSize);
        /// <summary>
        /// Private constructor blocks instantiation.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining)]
        private ShortPathNative()
        {
        }
    }
}

/*
 * Holds a native pointer and a player state value, read and written only through four accessor
 * methods, each marked to never be inlined.
 */
using System;
using System.Runtime.CompilerServices;

namespace Interop.Handles
{
    /// <summary>
    /// Because this is a struct, setters called on a copy leave the original's fields unchanged.
    /// </summary>
    internal struct HandleHolder
    {
        private IntPtr handle;

        private DSMediaPlayerCore.PlayerState stateValue;

        [MethodImpl(MethodImplOptions.NoInlining)]
        public IntPtr GetHandle()
        {
            return handle;
        }

        [MethodImpl(MethodImplOptions.NoInlining)]
        public void SetHandle(IntPtr value)
        {
            handle = value;
        }

        [MethodImpl(MethodImplOptions.NoInlining)]
        public DSMediaPlayerCore.PlayerState GetStateValue()
        {
            return stateValue;
        }

        [MethodImpl(MethodImplOptions.NoInlining)]
        public void SetStateValue(DSMediaPlayerCore.PlayerState value)
        {
            stateValue = value;
        }
    }
}

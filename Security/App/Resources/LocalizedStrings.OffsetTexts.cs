/*
 * Supplies 71 parameterless static accessors, each returning text obtained in two steps.
 * KeyTable.BlobTable.ReadString is called with a fixed hexadecimal offset. Its result goes,
 * together with the shared resourceCulture field, to StringDecoder.GetString, whose return value
 * is passed back unchanged. Only the offset literal differs between the bodies, and that literal,
 * not the method name, decides which argument ReadString receives. The literals rise strictly from
 * 0x38106 to 0x3910E with no repeats, and the accessors keep no cache or state of their own, so
 * they can be called in any order and any number of times.
 */
namespace App.Resources
{
    using System.Runtime.CompilerServices;

    internal partial class LocalizedStrings
    {
        /// <summary>
        /// NoInlining stops the JIT from merging this body into its callers. The accessor therefore
        /// stays a distinct method that repeats its read and decode on each call and shows up as
        /// its own frame in stack traces. SpecialName only sets a metadata flag on the method, and
        /// nothing in the body depends on it. Every accessor below carries the same pair of
        /// attributes.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText01() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38106), resourceCulture); }

        /// <summary>
        /// C# evaluates arguments left to right, so ReadString finishes before resourceCulture is
        /// loaded. Whatever ReadString returns is passed on with no null, length or range check in
        /// this class. An exception from either helper propagates straight to the caller, because
        /// no accessor catches anything.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText022() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3814C), resourceCulture); }

        /// <summary>
        /// The offsets are plain int literals written in hex. Here 0x38172 sits 0x26, or 38, above
        /// ResourceText022's 0x3814C. That value is in turn 0x46, or 70, above 0x38106, the first
        /// offset, which is 229638 in decimal. Convert to one notation before comparing these
        /// values with offsets written elsewhere.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText03() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38172), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText042() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3819A), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText05() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x381EC), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText06() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3822E), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText07() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38276), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText08() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x382B0), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText09() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x382D2), resourceCulture); }

        /// <summary>
        /// The spacing between neighbouring offsets is uneven. It runs from 0x1C (28), between
        /// ResourceText122 and ResourceText132, up to 0x5E (94), between ResourceText66 and
        /// ResourceText67. An offset therefore can't be worked out from a method's position in the
        /// list, and each literal must be kept exactly as written.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText102() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3831A), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText112() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3833E), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText122() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38370), resourceCulture); }

        /// <summary>
        /// 0x3838C minus ResourceText122's 0x38370 gives 0x1C, or 28, the smallest step between
        /// adjacent literals here. Changing either value, even slightly, makes that accessor pass a
        /// different offset to ReadString than before.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText132() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3838C), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText142() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x383BC), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText152() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x383E4), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText162() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38426), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText17() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3845C), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText18() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3847C), resourceCulture); }

        /// <summary>
        /// The suffixes in the names do not rise in step with the offsets. ResourceText619 lies
        /// between ResourceText18 and ResourceText20, and ResourceText022 lies between
        /// ResourceText01 and ResourceText03. Callers must use each identifier exactly as spelled,
        /// and sorting or renaming by suffix would not change which offset a method passes.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText619() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x384A0), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText20() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x384DC), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText21() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38516), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText22() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38540), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText232() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3856A), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText242() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3858A), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText252() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x385CE), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText262() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38624), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText272() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38674), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText28() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x386B2), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText29() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38702), resourceCulture); }

        /// <summary>
        /// Every accessor reads resourceCulture at the moment it runs. Changing that field
        /// therefore affects all later calls of all 71 methods, while strings already returned stay
        /// as they were.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText630() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3874C), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText312() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38778), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText322() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x387BC), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText332() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x387F8), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText342() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3883A), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText35() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3888A), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText362() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x388DC), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText372() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38928), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText38() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3897A), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText392() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x389B0), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText402() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x389EE), resourceCulture); }

        /// <summary>
        /// A new accessor can copy this one-line shape with its own offset. Reusing an offset
        /// already present would make two methods pass identical arguments to both helpers, and
        /// placing the new method in ascending offset order keeps such duplicates easy to spot.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText641() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38A3E), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText42() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38A8E), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText432() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38AE8), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText442() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38B0A), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText45() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38B40), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText46() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38B66), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText47() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38B8E), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText48() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38BB6), resourceCulture); }

        /// <summary>
        /// No parameters are taken, so the result depends only on the literal 0x38BE0, the current
        /// resourceCulture value, and the behaviour of ReadString and GetString.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText649() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38BE0), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText650() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38C0C), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText512() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38C38), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText522() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38C68), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText53() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38C98), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText54() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38CD0), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText55() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38D0A), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText562() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38D44), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText57() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38D90), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText58() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38DDC), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText59() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38E20), resourceCulture); }

        /// <summary>
        /// Nothing is stored between calls, so calling ResourceText660 again repeats both the read
        /// at 0x38E4A and the decode. Callers in loops pay that cost every time unless they keep
        /// the returned string themselves.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText660() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38E4A), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText61() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38E9A), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText62() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38ECC), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText63() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38F00), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText64() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38F48), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText65() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38F88), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText66() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x38FBA), resourceCulture); }

        /// <summary>
        /// 0x39018 is 0x5E, or 94, above ResourceText66's 0x38FBA, the widest step between
        /// neighbours in this class. No accessor here passes any offset that lies inside that gap.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText67() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x39018), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText68() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3905C), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText69() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3909A), resourceCulture); }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText70() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x390D4), resourceCulture); }

        /// <summary>
        /// ResourceText712 holds the highest literal, 0x3910E, which is 0x3A (58) above
        /// ResourceText70's 0x390D4. With 0x38106 as the lowest, every offset in this class falls
        /// within the 0x1008-wide (4104) span between the two.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText712() { return StringDecoder.GetString(KeyTable.BlobTable.ReadString(0x3910E), resourceCulture); }
    }
}

/*
 * Supplies parameterless accessors that each return one text. Each passes a fixed integer to
 * KeyTable.BlobTable.Decode and hands that result, together with the class's resourceCulture
 * field, to StringDecoder.GetString. The accessors keep no state of their own; resourceCulture is
 * their only shared input, so one accessor can yield different text if that field changes between
 * calls. Nothing is cached, so every call repeats both steps. The integer arguments are even and
 * distinct, and they rise in declaration order.
 */
namespace App.Resources
{
    using System.Runtime.CompilerServices;

    internal partial class LocalizedStrings
    {
        /// <summary>
        /// NoInlining stops the JIT from folding this body into a caller, so the decode always runs
        /// in this method's own frame. SpecialName only sets a metadata flag and does not change
        /// the returned value.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText012()
        {
            // The two steps run in a fixed order: Decode turns 233794 into an intermediate value,
            // then GetString applies resourceCulture to it. Nothing checks the value between them,
            // so whatever Decode returns or throws goes straight on to GetString or to the caller.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(233794), resourceCulture);
        }

        /// <summary>
        /// Same shape as ResourceText012, but the argument 233848 is 54 above the previous one. The
        /// gaps between neighbouring arguments vary, so a new accessor cannot assume a fixed step.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText02()
        {
            // This runs again on every call. A caller that needs the text many times, for example
            // inside a loop, pays for the decode each time unless it keeps the result itself.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(233848), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText032()
        {
            // 233908 is 60 above ResourceText02's argument and 52 below ResourceText04's. No two
            // accessors here pass the same value, and a copied line must keep that true.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(233908), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText04()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(233960), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText052()
        {
            // Here the gap to the previous argument is 84 (233960 to 234044), one of the widest
            // steps near the start of the list.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234044), resourceCulture);
        }

        /// <summary>
        /// The attribute order is reversed compared with the accessors above. C# treats both orders
        /// the same, so the mixed order has no effect on behaviour.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText062()
        {
            // resourceCulture is read when the call runs, not captured earlier. Changing that
            // field therefore alters the next result of this accessor and of every other accessor
            // in the class.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234126), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText072()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234172), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText082()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234218), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText092()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234280), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText10()
        {
            // 234340 follows 234280, a gap of 60. The step between arguments stays even throughout
            // the list because every argument is even.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234340), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText11()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234402), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText12()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234458), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText13()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234520), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText14()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234582), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText15()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234642), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText16()
        {
            // 234688 lies only 46 above ResourceText15's 234642, one of the smaller steps in the
            // list.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234688), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText172()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234742), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText182()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234790), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText19()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234850), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText202()
        {
            // Any exception from Decode or GetString escapes unhandled. A caller that must not
            // fail has to wrap the call itself.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234906), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText212()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(234972), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText222()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235022), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText23()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235074), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText24()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235140), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText25()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235206), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText26()
        {
            // The argument 235248 is 42 above 235206, so this accessor and ResourceText25 sit
            // unusually close together.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235248), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText27()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235302), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText282()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235386), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText292()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235450), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText30()
        {
            // 235534 lies 84 above ResourceText292's 235450, the second time an 84 step appears in
            // a row of three neighbours (235302, 235386, 235450, 235534).
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235534), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText31()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235600), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText32()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235666), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText33()
        {
            // 235706 lies only 40 above ResourceText32's 235666. This is the narrowest gap between
            // neighbouring arguments in the file.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235706), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText34()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235756), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText352()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235804), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText36()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235856), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText37()
        {
            // Like every accessor here, this takes no parameters. The only inputs that can change
            // its result are resourceCulture and whatever state Decode and GetString read.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235940), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText382()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(235984), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText39()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236040), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText40()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236114), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText41()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236168), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText422()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236218), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText43()
        {
            // 236282 is 64 above ResourceText422's 236218, and ResourceText44 follows 44 higher at
            // 236326.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236282), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText44()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236326), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText452()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236380), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText462()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236440), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText472()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236510), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText482()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236592), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText49()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236668), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText50()
        {
            // 236756 lies 88 above ResourceText49's 236668. This is the widest gap between
            // neighbouring arguments in the file.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236756), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText51()
        {
            // Three equal steps of 44 in a row (236756, 236800, 236844, 236888) run through this
            // accessor and the next two. The gaps do not stay equal beyond that run.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236800), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText52()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236844), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText532()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236888), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText542()
        {
            // The method adds no null or empty check on its result. Callers get exactly what
            // GetString returns for 236944 under the current culture.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236944), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText552()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(236992), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText56()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237042), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText572()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237098), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText582()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237158), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText592()
        {
            // 237230 is 72 above ResourceText582's 237158 and 52 below ResourceText60's 237282.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237230), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText60()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237282), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText612()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237326), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText622()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237372), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText632()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237428), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText642()
        {
            // 237428, 237484 and 237540 are each 56 apart. This is another short run of equal
            // steps that should not be read as a rule.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237484), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText652()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237540), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText662()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237600), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText672()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237660), resourceCulture);
        }

        [MethodImpl(MethodImplOptions.NoInlining), SpecialName]
        internal static string ResourceText682()
        {
            // 237718 is 58 above ResourceText672's 237660, and ResourceText692 follows with the
            // same step of 58.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237718), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText692()
        {
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237776), resourceCulture);
        }

        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText702()
        {
            // 237824 follows 237776, a gap of 48, leaving one more accessor after this one.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237824), resourceCulture);
        }

        /// <summary>
        /// This is the last accessor, and it has the highest argument. From 233794 here down to
        /// 237880, the arguments span 4086 across the methods in the file.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.NoInlining)]
        internal static string ResourceText71()
        {
            // A new accessor added after this one would keep the rising order only if its argument
            // is above 237880. Any accessor that passes an existing value would return the same
            // text as the one already using it.
            return StringDecoder.GetString(KeyTable.BlobTable.Decode(237880), resourceCulture);
        }
    }
}

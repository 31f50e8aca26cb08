/*
 * Provides seventy-one parameterless string accessors, Message001 to Message071, and each one
 * turns a fixed integer into text when it is called. The integer goes to
 * KeyTable.BlobTable.GetKey. The key that call returns goes straight to StringDecoder.GetString,
 * together with the shared resourceCulture field. That field is the only state the accessors
 * share, and it is read again on every call, so assigning it changes the result of every later
 * call without any reset. No accessor depends on another, so they can be called in any order.
 */
namespace App.Resources {

    internal partial class LocalizedStrings {

        /// <summary>
        /// All seventy-one accessors pass this field as the second argument to
        /// StringDecoder.GetString. Nothing in this class assigns it, and as a static reference
        /// field it holds null until some code sets it. Each accessor reads it at the moment of the
        /// call, so a value set once applies to every later lookup. A change made between two calls
        /// to the same accessor can therefore yield different text.
        /// </summary>
        internal static System.Globalization.CultureInfo resourceCulture;

        /// <summary>
        /// Every accessor here follows one pattern. It fetches a key from KeyTable.BlobTable by a
        /// fixed number, then passes that key and resourceCulture to StringDecoder.GetString.
        /// Nothing is cached in this class, so the lookup runs again on every call.
        /// </summary>
        internal static string Message001() {
            // This number stands apart from the rest, which run upward from 212928 in the order of
            // the method names. Adding a method in sequence therefore does not mean its number
            // follows from its neighbours. Take each number only from the table it indexes.
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(185116), resourceCulture);
        }

        /// <summary>
        /// C# evaluates the GetKey call in full before it reads resourceCulture, so the table
        /// lookup always happens first. No accessor catches anything, so an exception from GetKey
        /// or GetString reaches the caller unchanged.
        /// </summary>
        internal static string Message002() {
            // Numbers from here to Message071 rise strictly with the method suffix. Each one is
            // distinct, so no two accessors return the same entry unless the table itself maps two
            // numbers to one key.
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(212928), resourceCulture);
        }

        /// <summary>
        /// The step from Message002 is 212962 minus 212928, which is 34, the smallest gap anywhere
        /// in the class. The next step, to Message004, is 64, nearly twice as large.
        /// </summary>
        internal static string Message003() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(212962), resourceCulture);
        }

        internal static string Message004() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213026), resourceCulture);
        }

        internal static string Message005() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213068), resourceCulture);
        }

        internal static string Message006() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213146), resourceCulture);
        }

        internal static string Message007() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213236), resourceCulture);
        }

        internal static string Message008() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213310), resourceCulture);
        }

        internal static string Message009() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213406), resourceCulture);
        }

        internal static string Message010() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213488), resourceCulture);
        }

        /// <summary>
        /// Every number passed to GetKey in this class is even, yet the steps between neighbours
        /// vary from 34 to 126. Here Message011 lies 80 above the 213488 of Message010.
        /// </summary>
        internal static string Message011() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213568), resourceCulture);
        }

        internal static string Message012() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213650), resourceCulture);
        }

        internal static string Message013() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213744), resourceCulture);
        }

        internal static string Message014() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213820), resourceCulture);
        }

        internal static string Message015() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213898), resourceCulture);
        }

        internal static string Message016() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(213984), resourceCulture);
        }

        internal static string Message017() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(214052), resourceCulture);
        }

        internal static string Message018() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(214130), resourceCulture);
        }

        internal static string Message019() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(214204), resourceCulture);
        }

        /// <summary>
        /// The step here is 214330 minus 214204, which is 126, the largest in the class. The
        /// following step, to Message021, is 118, the second largest.
        /// </summary>
        internal static string Message020() {
            // The gap before this entry is wider than most nearby gaps. The numbers do not step by
            // a fixed amount, so a missing method's number cannot be found by interpolating
            // between its neighbours.
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(214330), resourceCulture);
        }

        /// <summary>
        /// Each accessor returns exactly what GetString gives back for its key, with no null check
        /// or fallback text of its own, so the caller sees that result as it is.
        /// </summary>
        internal static string Message021() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(214448), resourceCulture);
        }

        internal static string Message022() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(214522), resourceCulture);
        }

        internal static string Message023() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(214612), resourceCulture);
        }

        internal static string Message024() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(214700), resourceCulture);
        }

        internal static string Message025() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(214796), resourceCulture);
        }

        internal static string Message026() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(214886), resourceCulture);
        }

        internal static string Message027() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(214990), resourceCulture);
        }

        internal static string Message028() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(215066), resourceCulture);
        }

        internal static string Message029() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(215138), resourceCulture);
        }

        /// <summary>
        /// Neighbouring steps can differ sharply. Message029 to Message030 is 70 (215138 to
        /// 215208), while Message030 to Message031 is 100 (215208 to 215308).
        /// </summary>
        internal static string Message030() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(215208), resourceCulture);
        }

        internal static string Message031() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(215308), resourceCulture);
        }

        internal static string Message032() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(215404), resourceCulture);
        }

        /// <summary>
        /// Method names and numbers are linked only by what is written in each body. Renaming or
        /// reordering these methods leaves every returned text unchanged, while editing a number
        /// changes which entry that method returns.
        /// </summary>
        internal static string Message033() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(215498), resourceCulture);
        }

        internal static string Message034() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(215598), resourceCulture);
        }

        internal static string Message035() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(215702), resourceCulture);
        }

        internal static string Message036() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(215806), resourceCulture);
        }

        /// <summary>
        /// Message036 to Message037 and Message037 to Message038 are both steps of 100 (215806 to
        /// 215906 to 216006). The run ends at once with a step of 104 to Message039, so equal steps
        /// here do not continue.
        /// </summary>
        internal static string Message037() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(215906), resourceCulture);
        }

        internal static string Message038() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(216006), resourceCulture);
        }

        internal static string Message039() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(216110), resourceCulture);
        }

        internal static string Message040() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(216202), resourceCulture);
        }

        internal static string Message041() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(216284), resourceCulture);
        }

        internal static string Message042() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(216366), resourceCulture);
        }

        internal static string Message043() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(216446), resourceCulture);
        }

        /// <summary>
        /// Accessors take no arguments, so resourceCulture is the only input that can vary between
        /// calls. Two calls under the same culture pass identical arguments to both lookups.
        /// </summary>
        internal static string Message044() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(216522), resourceCulture);
        }

        internal static string Message045() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(216606), resourceCulture);
        }

        internal static string Message046() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(216700), resourceCulture);
        }

        internal static string Message047() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(216808), resourceCulture);
        }

        internal static string Message048() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(216890), resourceCulture);
        }

        internal static string Message049() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(216984), resourceCulture);
        }

        internal static string Message050() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(217088), resourceCulture);
        }

        internal static string Message051() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(217180), resourceCulture);
        }

        /// <summary>
        /// Message051 to Message052 is only 66 (217180 to 217246), one of the few steps below 70 in
        /// the class.
        /// </summary>
        internal static string Message052() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(217246), resourceCulture);
        }

        internal static string Message053() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(217336), resourceCulture);
        }

        internal static string Message054() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(217412), resourceCulture);
        }

        internal static string Message055() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(217516), resourceCulture);
        }

        /// <summary>
        /// The step to Message056 is 217594 minus 217516, which is 78, after a step of 104 into
        /// Message055.
        /// </summary>
        internal static string Message056() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(217594), resourceCulture);
        }

        internal static string Message057() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(217678), resourceCulture);
        }

        internal static string Message058() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(217764), resourceCulture);
        }

        internal static string Message059() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(217866), resourceCulture);
        }

        /// <summary>
        /// The step here is 217924 minus 217866, which is 58, the second smallest after the 34 into
        /// Message003. It is followed by a step of 96 into Message061.
        /// </summary>
        internal static string Message060() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(217924), resourceCulture);
        }

        internal static string Message061() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(218020), resourceCulture);
        }

        internal static string Message062() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(218108), resourceCulture);
        }

        internal static string Message063() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(218206), resourceCulture);
        }

        internal static string Message064() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(218276), resourceCulture);
        }

        internal static string Message065() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(218360), resourceCulture);
        }

        internal static string Message066() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(218442), resourceCulture);
        }

        internal static string Message067() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(218522), resourceCulture);
        }

        /// <summary>
        /// From Message064 through Message069 the steps are 84, 82, 80, 82 and 84 (218276 to
        /// 218688). Even a short run of similar gaps gives no formula for the next one: the steps
        /// after it are 86 and 98.
        /// </summary>
        internal static string Message068() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(218604), resourceCulture);
        }

        internal static string Message069() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(218688), resourceCulture);
        }

        internal static string Message070() {
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(218774), resourceCulture);
        }

        /// <summary>
        /// From Message002 to here the numbers climb 5944 in 69 steps, about 86 per step on
        /// average. The steps that actually occur run from 34 to 126, so a number guessed from that
        /// average will not match the values used here.
        /// </summary>
        internal static string Message071() {
            // Last accessor in this group. A new message needs its own number from
            // KeyTable.BlobTable, not simply a larger value than this one.
            return StringDecoder.GetString(KeyTable.BlobTable.GetKey(218872), resourceCulture);
        }
    }
}

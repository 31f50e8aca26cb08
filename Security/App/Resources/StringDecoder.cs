// The program's string table is hidden and is not part of this project. Nothing here decodes it:
// GetString only lets the LocalizedStrings accessors compile, and gives no text.
namespace App.Resources
{
    using System.Globalization;

    internal static class StringDecoder
    {
        internal static string GetString(string key, CultureInfo culture) { return null; }
    }
}

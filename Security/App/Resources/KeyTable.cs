// The program's string table is hidden and is not part of this project. Nothing here reads or
// decodes it: these members only let the LocalizedStrings accessors compile, and give no text.
namespace App.Resources
{
    internal sealed class KeyTable
    {
        internal static readonly KeyTable BlobTable = new KeyTable();

        internal string GetKey(int number) { return null; }

        internal string ReadString(int offset) { return null; }

        internal string Decode(int key) { return null; }
    }
}

/*
 * Defines static classes that each expose one string field, filled once by InfoResult.Add with a
 * fixed number when that class is first initialized.
 */
namespace Restore_Point_Creator.My
{
    public static class TextRefChanged
    {
        /// <summary>
        /// Each field is set during type initialization, so an exception thrown by InfoResult.Add
        /// surfaces as a TypeInitializationException on first access.
        /// </summary>
        public static string NetCodec = InfoResult.Add(5034);
    }

    public static class ItemGridThumb
    {
        public static string ValueMask = InfoResult.Add(5056);
    }

    public static class CollectionProxyWritten
    {
        public static string ShowRow = InfoResult.Add(5372);
    }

    public static class ValueResult
    {
        public static string CellLink = InfoResult.Add(5514);
    }

    public static class ParallelDirection
    {
        public static string TtmDigest = InfoResult.Add(6482);
    }

    public static class SupportNtlmHandler
    {
        public static string LimitData = InfoResult.Add(6714);
    }

    public static class ContextMta
    {
        public static string Display = InfoResult.Add(6718);
    }

    public static class TypeTool
    {
        public static string Older = InfoResult.Add(6722);
    }

    public static class ByteMetadataInternal
    {
        public static string AddressesExisting = InfoResult.Add(6726);
    }
}

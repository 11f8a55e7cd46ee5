/*
 * Holds one string, set by SectionNode.Set(1936) on first class initialization.
 */
using Restore_Point_Creator.My;

namespace Restore_Point_Creator
{
    public static class NullableDateStore
    {
        public static string Found = SectionNode.Set(1936);
    }
}// Restore_Point_Creator.NullableDateStore (class)

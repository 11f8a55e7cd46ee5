namespace Restore_Point_Creator.My

{
	public static class ParseEntry
	{
		public static string ValuePair = SectionNode.Set(1920);
	}
}

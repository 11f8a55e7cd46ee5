using Restore_Point_Creator.My;


using System.Windows.Forms;


using System.Net.Mail;

using System.Management;





namespace Restore_Point_Creator

{
	public static class ThreadTime
	{
		public static string Transformed = SectionNode.Set(1618);
	}
}

namespace Restore_Point_Creator.My

{
	public static class MapperOleSample
	{
		public static string Idldesc = SectionNode.Set(1638);
	}

	public static class ReferenceItem
	{
		public static string Active = SectionNode.Set(1648);
	}

	public static class WebBinding
	{
		public static string DescrTransparent = SectionNode.Set(1652);
	}

	public static class ReferenceSmuggled
	{
		public static string Token = SectionNode.Set(1662);
	}
}

namespace Restore_Point_Creator

{
	public static class EventRender
	{
		public static string Sites = SectionNode.Set(1670);
	}
}

namespace Restore_Point_Creator.My

{
	public static class ManagerEntryExpression
	{
		public static string SelectedDefault = SectionNode.Set(1678);
	}
}

namespace Restore_Point_Creator

{
	public static class EntryValidatorCompleted
	{
		public static string Ensure = SectionNode.Set(1684);
	}

	public static class PropertyData
	{
		public static string Supported = SectionNode.Set(1694);
	}

	public static class ViewResultEvent
	{
		public static string Element = SectionNode.Set(1698);
	}

	public static class ParameterPermission
	{
		public static string Bne = SectionNode.Set(1742);
	}

	public static class TypeflagsHandlerSecurity
	{
		public static string Flag = SectionNode.Set(1784);
	}

	public static class TaskTypesKeys
	{
		public static string Professional = SectionNode.Set(1792);
	}

	public static class Methods
	{
		public static string Accelerations = SectionNode.Set(1804);
	}

	public static class CallEventSafe
	{
		public static string PanelBoth = SectionNode.Set(1818);
	}

	public static class FileForwardedAttributes
	{
		public static string Signature = SectionNode.Set(1828);
	}

	public static class CollectionArgsReference
	{
		public static string StateMft = SectionNode.Set(1834);
	}

	public static class MissingNativePermission
	{
		public static string NameList = SectionNode.Set(1844);
	}

	public static class DeflateParameter
	{
		public static string Draining = SectionNode.Set(1854);
	}

	public static class RestrictionHandleList
	{
		public static string Expand = SectionNode.Set(1874);
	}

	public static class BrowseinfoSync
	{
		public static string ValueAttributes = SectionNode.Set(1884);
	}

	public static class NumericSecurity
	{
		public static string Lib = SectionNode.Set(1904);
	}

	public static class MetadataDesigner
	{
		public static string DefaultDll = SectionNode.Set(1910);
	}
}

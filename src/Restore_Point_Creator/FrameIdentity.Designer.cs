using System.Runtime.CompilerServices;





using Microsoft.VisualBasic.CompilerServices;






namespace Restore_Point_Creator

{
	public static class FrameIdentity
	{
		public static string Click = My.SectionNode.Set(1924);
	}
}

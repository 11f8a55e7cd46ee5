using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Diagnostics;
namespace Restore_Point_Creator
{
	[EditorBrowsable(EditorBrowsableState.Never), ComVisible(false)]
	public sealed class AttributesEntry<TKey> where TKey : new()
	{
		[ThreadStatic]
		public static TKey Net;

		[DebuggerHidden, EditorBrowsable(EditorBrowsableState.Never)]
		public AttributesEntry()
		{
		}
	}
}

using System.Net.Mail;





using System;

using System.Diagnostics;

using Microsoft.VisualBasic;

using System.ComponentModel;

using Microsoft.VisualBasic.CompilerServices;







namespace Restore_Point_Creator.My

{
	[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never), global::Microsoft.VisualBasic.MyGroupCollection("System.Windows.Forms.Form", "Create__Instance__", "Dispose__Instance__", "My.MyProject.Forms")]
	public sealed class SmtpBaseData
	{
		public global::Restore_Point_Creator.Form1 Connected;

		[global::System.ThreadStatic]
		public static global::System.Collections.Hashtable Width;

		[global::System.Diagnostics.DebuggerHidden]
		public void Dispose__Instance__<T>(ref T instance) where T: global::System.Windows.Forms.Form
		{
			instance.Dispose();
			instance = default(T);
		}

		[global::System.Diagnostics.DebuggerHidden, global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		public SmtpBaseData()
		{
		}

		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		public new bool Delegate(global::System.Object values)
		{
			return base.Equals(global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(values));
		}

		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		public new int Group()
		{
			return base.GetHashCode();
		}

		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		public new string Fresh()
		{
			return base.ToString();
		}
	}
}

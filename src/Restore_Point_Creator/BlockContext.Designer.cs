using Microsoft.VisualBasic.MyServices;

using Microsoft.VisualBasic.CompilerServices;

using System;

using System.Runtime.CompilerServices;

using System.Diagnostics;

using System.ComponentModel;







namespace Restore_Point_Creator

{
	[global::Microsoft.VisualBasic.MyGroupCollection("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", ""), global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
	public sealed class BlockContext
	{
		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never), global::System.Diagnostics.DebuggerHidden]
		public new bool Gethostbyname(global::System.Object method)
		{
			return base.Equals(global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(method));
		}

		[global::System.Diagnostics.DebuggerHidden, global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		public new int Index()
		{
			return base.GetHashCode();
		}

		[global::System.Diagnostics.DebuggerHidden, global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		public new string Get()
		{
			return base.ToString();
		}

		[global::System.Diagnostics.DebuggerHidden]
		public static T Create__Instance__<T>(T instance) where T : new()
		{
			return instance == null ? ((T)(global::System.Activator.CreateInstance(typeof(T)))) : instance;
		}

		[global::System.Diagnostics.DebuggerHidden]
		public void Dispose__Instance__<T>(ref T instance)
		{
			instance = default(T);
		}

		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never), global::System.Diagnostics.DebuggerHidden]
		public BlockContext()
		{
		}
	}
}

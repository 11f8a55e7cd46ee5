/*
 * Supplies a create-on-demand helper for types with a parameterless constructor and a helper that
 * clears a variable. It also has thin wrappers over the object's own Equals, GetHashCode and
 * ToString.
 */
namespace Restore_Point_Creator
{
    using System;
    using System.ComponentModel;
    using System.ComponentModel.Design;
    using System.Management;
    using System.Runtime.CompilerServices;
    using Microsoft.VisualBasic;


    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    [global::Microsoft.VisualBasic.MyGroupCollection("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", "")]
    public sealed class StartPixel
    {
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never), global::System.Diagnostics.DebuggerHidden]
        public bool Stream(object evt)
        {
            // StartPixel does not override Equals, so this compares references. GetObjectValue
            // hands back a boxed copy for value types, which never equals this instance.
            return base.Equals(RuntimeHelpers.GetObjectValue(evt));
        }
        [global::System.Diagnostics.DebuggerHidden, global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public int Get()
        {
            return base.GetHashCode();
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never), global::System.Diagnostics.DebuggerHidden]
        public string GetDisplayed()
        {
            return base.ToString();
        }

        [global::System.Diagnostics.DebuggerHidden]
        public static T Create__Instance__<T>(T instance) where T : new()
        {
            // For a value type T, this null test is always false, so the argument is returned as
            // is. For a reference type, a new instance is made only when null was passed.
            if (instance == null)
            {
                return Activator.CreateInstance<T>();
            }
            return instance;
        }

        [global::System.Diagnostics.DebuggerHidden]
        public void Dispose__Instance__<T>(ref T instance)
        {
            // Only clears the caller's variable. Unlike the WndMessage helper, it does not call
            // Dispose on the object.
            instance = default(T);
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never), global::System.Diagnostics.DebuggerHidden]
        public StartPixel()
        {
        }
    }
}

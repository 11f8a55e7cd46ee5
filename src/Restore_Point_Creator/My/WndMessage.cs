/*
 * Holds a Form1 reference and a per-thread Hashtable, with a helper that disposes a form and
 * clears the caller's variable. It also has thin wrappers over object equality, hashing and
 * ToString.
 */
namespace Restore_Point_Creator.My
{
    using System;
    using System.ComponentModel;
    using System.ComponentModel.Design;
    using System.Collections;
    using System.Windows.Forms;
    using System.Diagnostics;
    using System.Runtime.CompilerServices;
    using Microsoft.VisualBasic.CompilerServices;
    using Microsoft.VisualBasic;


    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    [global::Microsoft.VisualBasic.MyGroupCollection("System.Windows.Forms.Form", "Create__Instance__", "Dispose__Instance__", "My.MyProject.Forms")]
    public sealed class WndMessage
    {
        public Form1 Log;

        /// <summary>
        /// ThreadStatic gives each thread its own Prefix, which starts null on every thread until
        /// that thread assigns it.
        /// </summary>
        [ThreadStatic]
        public static Hashtable Prefix;

        [global::System.Diagnostics.DebuggerHidden]
        public void Dispose__Instance__<T>(ref T instance) where T : Form
        {
            // instance must not be null, because Dispose is called before the variable is cleared,
            // so a null form throws.
            instance.Dispose();
            // Resets the caller's variable through ref, so later code sees null instead of a
            // disposed form.
            instance = default(T);
        }

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never), global::System.Diagnostics.DebuggerHidden]
        public WndMessage()
        {
        }

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public bool Seed(object bstr)
        {
            return base.Equals(RuntimeHelpers.GetObjectValue(bstr));
        }
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public int Hash()
        {
            return base.GetHashCode();
        }

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public string Get()
        {
            return base.ToString();
        }
    }
}

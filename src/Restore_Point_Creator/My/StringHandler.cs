/*
 * Holds one static TInner slot per closed generic type and per thread, because Coll is
 * ThreadStatic; each thread sees default until it assigns.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.InteropServices;

namespace Restore_Point_Creator.My
{
    [ComVisible(false), EditorBrowsable(EditorBrowsableState.Never)]
    public sealed class StringHandler<TInner> where TInner : new()
    {
        [ThreadStatic]
        public static TInner Coll;

        [DebuggerHidden]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public StringHandler()
        {
        }
    }
}

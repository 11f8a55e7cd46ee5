namespace Restore_Point_Creator.My
{
    using System;


    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    [global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public sealed class Res<TElement> where TElement : new()
    {
        [System.ThreadStatic]
        public static TElement Cmsg;

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never), global::System.Diagnostics.DebuggerHidden]
        public Res()
        {
        }
    }
}

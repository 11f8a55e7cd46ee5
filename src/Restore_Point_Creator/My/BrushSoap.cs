/*
 * Provides a sealed helper whose generic methods create an instance on demand and clear a
 * reference; the MyGroupCollection attribute names these as the create and dispose methods for
 * types derived from SoapHttpClientProtocol, while Load, Get and Size just forward to object's
 * Equals, GetHashCode and ToString.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace Restore_Point_Creator.My
{
    [MyGroupCollection("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", ""), EditorBrowsable(EditorBrowsableState.Never)]
    public sealed class BrushSoap
    {
        [EditorBrowsable(EditorBrowsableState.Never)]
        [DebuggerHidden]
        public bool Load(object value)
        {
            return base.Equals(RuntimeHelpers.GetObjectValue(value));
        }

        [EditorBrowsable(EditorBrowsableState.Never)]
        [DebuggerHidden]
        public int Get()
        {
            return base.GetHashCode();
        }

        [EditorBrowsable(EditorBrowsableState.Never)]
        [DebuggerHidden]
        public string Size()
        {
            return base.ToString();
        }

        [DebuggerHidden]
        public static T Create__Instance__<T>(T instance) where T : new()
        {
            // A non-null instance is returned unchanged, so repeated calls keep one object; only a
            // null reference gets a new T.
            if (instance == null)
                return new T();
            else
                return instance;
        }

        [DebuggerHidden]
        public void Dispose__Instance__<T>(ref T instance)
        {
            // Resets the caller's variable to default, null for reference types, without disposing
            // the object.
            instance = default(T);
        }

        [EditorBrowsable(EditorBrowsableState.Never)]
        [DebuggerHidden]
        public BrushSoap()
        {
        }
    }
}

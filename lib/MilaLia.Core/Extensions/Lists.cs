using System;
using System.Collections.Generic;

namespace MilaLia.Core.Extensions
{
    public static class Lists
    {
        /// <summary>Calls the action on each item in turn.</summary>
        public static void Each<T>(this IEnumerable<T> items, Action<T> action)
        {
            foreach (var item in items) action(item);
        }
    }
}

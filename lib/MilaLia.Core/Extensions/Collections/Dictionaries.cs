using System.Collections.Generic;

namespace MilaLia.Core.Extensions.Collections
{
    public static class Dictionaries
    {
        /// <summary>The key's value, or the default when the key is absent (or null).</summary>
        public static TValue Try<TKey, TValue>(this IDictionary<TKey, TValue> dictionary, TKey key, TValue defaultValue)
        {
            TValue value;
            if (dictionary == null || key == null || !dictionary.TryGetValue(key, out value)) return defaultValue;
            return value;
        }
    }
}

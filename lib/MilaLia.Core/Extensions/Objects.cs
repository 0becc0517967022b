using System;
using System.ComponentModel;
using System.Linq;

namespace MilaLia.Core.Extensions
{
    public static class Objects
    {
        /// <summary>True when the value equals one of the values given.</summary>
        public static bool IsIn<T>(this T value, params T[] values)
        {
            return values != null && values.Contains(value);
        }

        /// <summary>Disposes the object when it is IDisposable, ignoring errors; true when it was disposed.</summary>
        public static bool TryDispose(this object value)
        {
            var d = value as IDisposable;
            if (d == null) return false;
            try
            {
                d.Dispose();
                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>True when the type implements the interface (or derives from the type) given.</summary>
        public static bool Implements(this Type type, Type contract)
        {
            return type != null && contract != null && type != contract && contract.IsAssignableFrom(type);
        }

        /// <summary>The value's [Description], else its name.</summary>
        public static string GetDescription(this Enum value)
        {
            var field = value.GetType().GetField(value.ToString());
            var attr = field == null ? null : field.GetCustomAttributes(typeof(DescriptionAttribute), false).OfType<DescriptionAttribute>().FirstOrDefault();
            return attr == null ? value.ToString() : attr.Description;
        }
    }
}

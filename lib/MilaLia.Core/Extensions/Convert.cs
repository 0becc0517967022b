/*
 * Converts a database cell or boxed value to a requested type: To falls back to a default, while
 * TryTo reports success, unwrapping nullable targets and trying enum parsing, IConvertible, then
 * TypeDescriptor converters.
 */
using System;
using System.ComponentModel;

namespace MilaLia.Core.Extensions
{
    /// <summary>Converts a database or boxed value to the type asked for, as the Try/FirstCell helpers need.</summary>
    internal static class Converter
    {
        public static T To<T>(object value, T defaultValue)
        {
            object converted;
            return TryTo(value, typeof(T), out converted) ? (T)converted : defaultValue;
        }

        public static bool TryTo(object value, Type type, out object converted)
        {
            converted = null;
            // Null and DBNull never convert, so To returns the caller's default for them.
            if (value == null || value is DBNull) return false;
            var target = Nullable.GetUnderlyingType(type) ?? type;
            if (target.IsInstanceOfType(value))
            {
                converted = value;
                return true;
            }
            try
            {
                // Enum text parses ignoring case; numbers go through the enum's underlying type
                // first.
                if (target.IsEnum)
                    converted = value is string ? Enum.Parse(target, (string)value, true) : Enum.ToObject(target, System.Convert.ChangeType(value, Enum.GetUnderlyingType(target)));
                else if (value is IConvertible && typeof(IConvertible).IsAssignableFrom(target))
                    converted = System.Convert.ChangeType(value, target);
                else
                    converted = TypeDescriptor.GetConverter(target).ConvertFrom(value);
                return converted != null;
            }
            catch (Exception)
            {
                // Any conversion error, such as "abc" to int, reads as failure instead of
                // throwing.
                return false;
            }
        }
    }
}

using System;
using System.ComponentModel;
using System.Globalization;

namespace Utilities
{
    public static class Util
    {
        /// <summary>
        /// Eight hex digits of an IEEE-754 single, as the consoles send them ("447A0000" is 1000).
        /// </summary>
        public static double ConvertIEEEFloatToDecimal(string hex8)
        {
            var bits = uint.Parse(hex8, NumberStyles.HexNumber, CultureInfo.InvariantCulture);
            return (double)(decimal)BitConverter.ToSingle(BitConverter.GetBytes(bits), 0);
        }

        /// <summary>
        /// The [Description] text of an enum value, or its name when it has none.
        /// </summary>
        public static string GetEnumDescription(Enum value)
        {
            var field = value.GetType().GetField(value.ToString());
            var attributes = field == null ? null : (DescriptionAttribute[])field.GetCustomAttributes(typeof(DescriptionAttribute), false);
            return attributes != null && attributes.Length > 0 ? attributes[0].Description : value.ToString();
        }
    }
}

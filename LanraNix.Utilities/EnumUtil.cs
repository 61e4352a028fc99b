using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;

namespace LanraNix.Utilities
{
    /// <summary>
    /// Enums shown to the user by the text of their Description attribute.
    /// </summary>
    public static class EnumUtil
    {
        /// <summary>
        /// One pair a member, in declaration order: Key the member's name, Value its description.
        /// </summary>
        public static List<KeyValuePair<string, string>> GetListEnumDescriptions<T>() where T : struct, Enum
        {
            return Enum.GetValues(typeof(T)).Cast<Enum>().Select(v => new KeyValuePair<string, string>(v.ToString(), GetEnumDescription(v))).ToList();
        }

        /// <summary>
        /// The member's Description, or its name when it has none.
        /// </summary>
        public static string GetEnumDescription(Enum value)
        {
            var attribute = (DescriptionAttribute)Attribute.GetCustomAttribute(value.GetType().GetField(value.ToString()), typeof(DescriptionAttribute));
            return attribute?.Description ?? value.ToString();
        }
    }
}

using System;

namespace Utilities
{
    /// <summary>
    /// One key under HKEY_CURRENT_USER; values are stored as text.
    /// </summary>
    public class Registry
    {
        readonly string subKey;

        public Registry(string subKey)
        {
            this.subKey = subKey;
        }

        /// <summary>
        /// The stored value, or null when the key or the value is missing.
        /// </summary>
        public object GetKeyValue(string name)
        {
            using (var key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(subKey))
            {
                return key == null ? null : key.GetValue(name);
            }
        }

        public void SetKeyValue(string name, object value)
        {
            using (var key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(subKey))
            {
                key.SetValue(name, Convert.ToString(value));
            }
        }
    }
}

using System.ComponentModel;
using System.Configuration;

namespace MlIDE.Properties
{
    internal sealed partial class Settings
    {
        public Settings()
        {
            SettingsSaving += MarkAllChanged;
        }

        /// <summary>
        /// Mono writes a setting still at its default value as an empty value, which loads back empty: each value
        /// marked as set is written as it is.
        /// </summary>
        private void MarkAllChanged(object sender, CancelEventArgs e)
        {
            foreach (SettingsPropertyValue value in PropertyValues)
            {
                value.PropertyValue = value.PropertyValue;
            }
        }
    }
}

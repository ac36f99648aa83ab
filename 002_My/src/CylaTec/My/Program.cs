namespace CylaTec.My
{

    /// <summary>
    /// Module MySettingsProperty.
    /// </summary>
	[System.Diagnostics.DebuggerNonUserCode()]
	[Microsoft.VisualBasic.HideModuleName()]
	[Microsoft.VisualBasic.CompilerServices.StandardModule()]
	internal sealed class MySettingsProperty
	{

        /// <summary>
        /// Gets the settings.
        /// </summary>
        /// <value>The settings.</value>
		[System.ComponentModel.Design.HelpKeyword("My.Settings")]
		internal static global::CylaTec.My.MySettings Settings
		{
			// Read-only by design; callers change values on the returned object, not this
			// property.
			get
			{
				// Hands back the shared MySettings.Default instance, so every caller reads and
				// saves the same settings and none creates its own.
				return global::CylaTec.My.MySettings.Default;
			}
		}
	}
}

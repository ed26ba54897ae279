using System.Diagnostics;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace ArrayHandler.My
{
    [DebuggerNonUserCode]
    [StandardModule]
    [HideModuleName]
    internal sealed class MySettingsProperty
    {
        [global::System.ComponentModel.Design.HelpKeyword("My.Settings")]
        internal static global::ArrayHandler.Settings Settings
        {
            get
            {
                return global::ArrayHandler.Settings.Default;
            }
        }
    }
}

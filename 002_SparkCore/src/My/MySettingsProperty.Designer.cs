namespace Spark.Core.My
{

    [global::Microsoft.VisualBasic.HideModuleName()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute]
    [global::System.Runtime.CompilerServices.CompilerGenerated]
    [global::Microsoft.VisualBasic.CompilerServices.StandardModule]
    static class MySettingsProperty
    {

        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::Spark.Core.My.MySettings Settings
        {
            get
            {
                return global::Spark.Core.My.MySettings.Default;
            }
        }
    }
}

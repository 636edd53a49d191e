namespace Obchdní_deník_3_Viewer.My {

    /// <summary>
    /// What the VB application framework would give a VB project and MySettings expects here:
    /// the application object (its Shutdown event and SaveMySettingsOnExit) and the settings.
    /// </summary>
    internal static class MyProject {
        internal static global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase Application { get; } =
            new global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase();
    }

    internal static class MySettingsProperty {
        internal static MySettings Settings {
            get { return MySettings.Default; }
        }
    }
}

using Microsoft.VisualBasic.ApplicationServices;

namespace RosettaExtra.My
{
    // The My objects that MySettings names: the application and the settings instance.
    internal static class MyProject
    {
        private static WindowsFormsApplicationBase _application;

        internal static WindowsFormsApplicationBase Application
        {
            get { return _application ?? (_application = new WindowsFormsApplicationBase()); }
        }
    }

    internal static class MySettingsProperty
    {
        internal static MySettings Settings
        {
            get { return MySettings.Default; }
        }
    }
}

namespace fenlevo.My {
    // The settings class that My/MySettingsProperty.Designer.cs hands out; the library has no settings of its own.
    internal sealed partial class MySettings : global::System.Configuration.ApplicationSettingsBase {
        private static MySettings defaultInstance = ((MySettings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new MySettings())));

        public static MySettings Default {
            get { return defaultInstance; }
        }
    }
}

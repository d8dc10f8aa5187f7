namespace exam8_02.My {

    // The application object that MyProject.Application serves: its Main runs the program, and it
    // opens Form1 as the main form.
    internal sealed class MyApplication : global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase {

        [global::System.STAThread()]
        internal static void Main(string[] args) {
            MyProject.Application.Run(args);
        }

        protected override void OnCreateMainForm() {
            this.MainForm = MyProject.Forms.Form1;
        }
    }

    internal sealed class MyComputer : global::Microsoft.VisualBasic.Devices.Computer {
    }

    internal static class MySettingsProperty {

        internal static MySettings Settings {
            get {
                return MySettings.Default;
            }
        }
    }
}

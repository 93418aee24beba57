/*
 * Boots the program with the Visual Basic Windows Forms application model. Main fixes the text
 * renderer first and then gives the arguments to the project's single application object. That
 * object's constructor sets several options: multiple instances are allowed, visual styles are on,
 * settings are saved when the program exits, and shutdown follows the main form. OnCreateMainForm
 * names Form1 as the main form, and a static property exposes the default settings object.
 */
namespace exercise7_5.My {
    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal partial class MyApplication : global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase {
        [global::System.STAThread()]
        [global::System.Diagnostics.DebuggerHidden()]
        internal static void Main(string[] Args) {
            // The order matters, because the renderer default can only be changed before the first
            // window exists.
            global::System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(UseCompatibleTextRendering);
            // This enters the framework's startup, which builds the main form and runs the message
            // loop.
            exercise7_5.My.MyProject.Application.Run(Args);
        }

        [global::System.Diagnostics.DebuggerStepThrough()]
        public MyApplication() : base(global::Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows) {
            // Several copies can run side by side, and a second launch is not forwarded to the
            // first.
            this.IsSingleInstance = false;
            // Visual styles must be switched on before the first form is built, otherwise controls
            // are drawn with the classic look.
            this.EnableVisualStyles = true;
            this.SaveMySettingsOnExit = true;
            // Closing Form1 shuts the whole program down, whatever other forms remain open.
            this.ShutdownStyle = global::Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses;
        }

        [global::System.Diagnostics.DebuggerStepThrough()]
        protected override void OnCreateMainForm() {
            // The instance comes from the project's Forms collection, so it is the same one other
            // code reaches through that collection.
            this.MainForm = exercise7_5.My.MyProject.Forms.Form1;
        }
    }

    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal partial class MyComputer : global::Microsoft.VisualBasic.Devices.Computer {
    }

    [global::Microsoft.VisualBasic.HideModuleName()]
    [global::System.Diagnostics.DebuggerNonUserCode()]
    [global::System.Runtime.CompilerServices.CompilerGenerated()]
    internal static class MySettingsProperty {
        [global::System.ComponentModel.Design.HelpKeyword("My.Settings")]
        internal static global::exercise7_5.My.MySettings Settings {
            get {
                // This hands back the one shared Default instance rather than creating a new
                // settings object on each read.
                return global::exercise7_5.My.MySettings.Default;
            }
        }
    }
}

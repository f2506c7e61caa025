using Microsoft.VisualBasic.ApplicationServices;
using Microsoft.VisualBasic.Devices;

namespace LanraNix.Utilities.View.WinForms.My
{
    /// <summary>
    /// The small counterpart of Visual Basic's My namespace for the C# helpers: the application's
    /// information (its folder) and the computer's file system.
    /// </summary>
    internal static class MyProject
    {
        private static readonly ApplicationBase _application = new ApplicationBase();
        private static readonly ServerComputer _computer = new ServerComputer();

        internal static ApplicationBase Application
        {
            get { return _application; }
        }

        internal static ServerComputer Computer
        {
            get { return _computer; }
        }
    }
}

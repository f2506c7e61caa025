/*
 * Two database methods each call NotifyProgrammerToRepairMe without an IgnoreLevels list, so no
 * message box appears, and then return null. Callers get nothing back to use.
 */
using LanraNix.Utilities.View.WinForms;

namespace LanraNix.Utilities.View.WinForms
{
    public static class _GENERAL
    {

        public static object BackupXpressDB(object SomeClassObject)
        {
            SyrarixTemporaryMethods.NotifyProgrammerToRepairMe("BackupXpressDB", "the functionality appears to need to go into different methods");


            return null;
        }


        public static object RestoreLanraNixDatabase()
        {
            SyrarixTemporaryMethods.NotifyProgrammerToRepairMe("RestoreLanraNixDatabase", "the functionality appears to need to go into different methods");

            return null;
        }

    }
}

/*
 * Shows Windows Forms open and save dialogs and returns the chosen path, or an empty string when
 * the user cancels. The backup dialog starts in a subfolder of the application directory and lists
 * only .bak files, while the Excel open dialog offers all-files, .xlsx and .xls filters. The save
 * method picks a template workbook name from the form name and title, finds a free file name
 * beside the user's choice, copies the template there and returns that new path.
 */
using LanraNix.Utilities.View.WinForms;

namespace LanraNix.Utilities.View.WinForms
{
    public enum OpenFileDialogType
    {
        Excel = 0
    }

    public static class OpenFileDialogUtil
    {
        public static string OpenFileDialogBackupDb(string initialDirectory = "",
                                                    string filter = "")
        {
            string DbBackupSubdirectory = "DbBackup";
            System.Windows.Forms.OpenFileDialog dlg = new System.Windows.Forms.OpenFileDialog();
            // Built as the application directory plus "\DbBackup", for example "C:\App\DbBackup".
            dlg.InitialDirectory = My.MyProject.Application.Info.DirectoryPath + @"\" + DbBackupSubdirectory;
            dlg.Filter = "DB Backup files|*.bak";
            if (dlg.ShowDialog() == System.Windows.Forms.DialogResult.OK)
            {
                return dlg.FileName;
            }
            else
            {
                return string.Empty;
            }
        }

        public static string OpenFileDialogExcel(string InitialDirectory = "",
                                                 string Filter = "")
        {
            System.Windows.Forms.OpenFileDialog dlg = new System.Windows.Forms.OpenFileDialog();

            // Each filter is a display text followed by its pattern, separated by '|', so "All
            // Files" is the first choice shown.
            dlg.Filter = "All Files (*.*)|*.*|" + "Excel files (*.xlsx)|*.xlsx|" + "XLS Files (*.xls)|*.xls";

            if (dlg.ShowDialog() == System.Windows.Forms.DialogResult.OK)
            {
                return dlg.FileName;
            }
            else
            {
                return string.Empty;
            }
        }

        public static string SaveFileDialogExcel(ref string taxform,
                                                 ref string title,
                                                 string initialDirectory = "",
                                                 string filter = "")
        {
            System.Windows.Forms.SaveFileDialog dlg = new System.Windows.Forms.SaveFileDialog();

            string fileName;
            // Worked example: taxform "1099-MISC" gives "1099-MISC.xlsx". "Recipients List" gives
            // "RecipientsList.xlsx" when the title contains "ACA" (a case-sensitive match) and
            // "RecipientList.xlsx" otherwise.
            if (taxform == "Recipients List")
            {
                if (title.Contains("ACA"))
                {
                    fileName = "RecipientsList.xlsx";
                }
                else
                {
                    fileName = "RecipientList.xlsx";
                }
            }
            else
            {
                fileName = taxform + ".xlsx";
            }

            // The template must exist under ExcelTemplate in the application directory for the
            // copy at the end to succeed.
            string originalTemplateFullName = My.MyProject.Application.Info.DirectoryPath + @"\ExcelTemplate\" + fileName;


            dlg.FileName = fileName;
            dlg.Filter = "Excel files (*.xlsx)|*.xlsx";
            // Existing files are never overwritten, because the loop below moves to a numbered
            // name instead, so the overwrite prompt would only mislead.
            dlg.OverwritePrompt = false;

            if (dlg.ShowDialog() == System.Windows.Forms.DialogResult.OK)
            {
                string selectedToSaveFullName = dlg.FileName;
                string selectedDirectory = System.IO.Path.GetDirectoryName(selectedToSaveFullName);
                // The name is kept without its extension so the counter goes before ".xlsx".
                // "C:\Out\Form.xlsx" becomes "C:\Out\Form(1).xlsx" if the original is taken.
                string selectedName = System.IO.Path.GetFileNameWithoutExtension(selectedToSaveFullName);
                short i = 0;

                // Tries "name(1).xlsx", "name(2).xlsx" and so on until a name is free; the
                // checked cast throws past 32767.
                while (My.MyProject.Computer.FileSystem.FileExists(selectedToSaveFullName))
                {
                    i = checked((short)(i + 1));
                    selectedToSaveFullName = System.IO.Path.Combine(selectedDirectory, selectedName + "(" + i.ToString() + ").xlsx");
                }

                // Copies the template to the first free name, so the user gets a fresh workbook
                // rather than an empty file.
                My.MyProject.Computer.FileSystem.CopyFile(originalTemplateFullName, selectedToSaveFullName);
                return selectedToSaveFullName;
            }
            else
            {
                return string.Empty;
            }
        }
    }
}

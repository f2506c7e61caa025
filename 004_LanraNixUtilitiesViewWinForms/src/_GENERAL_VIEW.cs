/*
 * Three static methods with empty bodies, so calling any of them, with any grid or data set,
 * changes nothing.
 */
using System.Data;
using System.Windows.Forms;
using LanraNix.Utilities.View.WinForms;

namespace LanraNix.Utilities.View.WinForms
{
    public static class _GENERAL_VIEW
    {
        public static void ValidateExcel1099Misc(DataGridView grid, DataSet dsTemplate)
        {
        }

        public static void CopyToIrsForm()
        {
        }

        public static void AppendToIrsForm1099misc()
        {
        }
    }

}

/*
 * Shows a form as an MDI child of the shared MainForm, then closes the optional wait dialog;
 * MainForm must be assigned before OpenForm is called.
 */
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors;

namespace Spark.Core
{
    public sealed class clstabControlManager
    {
        public static XtraForm MainForm;
        public clstabControlManager()
        {
        }
        public static void OpenForm(ref XtraForm myfrm, ref WaitDialogForm Dialog)
        {
            myfrm.MdiParent = MainForm;
            myfrm.Show();
            if (Dialog != null)
                Dialog.Close();
        }
    }
}

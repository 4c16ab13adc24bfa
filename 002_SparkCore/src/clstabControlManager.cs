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
            var argmyfrm = myfrm;
            argmyfrm.MdiParent = MainForm;
            argmyfrm.Show();
            if (Dialog != null)
                Dialog.Close();
            argmyfrm = null;
        }
    }
}

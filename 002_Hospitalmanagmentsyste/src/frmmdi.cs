using Microsoft.VisualBasic.CompilerServices;

namespace Hospital_managment_syste
{
    public partial class frmmdi
    {
        public frmmdi()
        {
            InitializeComponent();
        }

        // The hidden splash is the main form: closing this window ends the program, as Exit does.
        private void frmmdi_FormClosed(object sender, global::System.Windows.Forms.FormClosedEventArgs e)
        {
            ProjectData.EndApp();
        }
    }
}

namespace Hospital_managment_syste
{
    public partial class frmsplash
    {
        public frmsplash()
        {
            InitializeComponent();
        }

        // The splash stays the (hidden) main form and hands on to the login.
        private void Timer1_Tick(object sender, global::System.EventArgs e)
        {
            Timer1.Stop();
            this.Hide();
            Hospital_managment_syste.My.MyProject.Forms.frmlogin.Show();
        }
    }
}

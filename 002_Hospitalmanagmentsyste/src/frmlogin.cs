/*
 * Signs a user in: Load opens the database connection, and Sign In looks up the typed user name in
 * the login table and checks the password against the stored salted hash. cn and rs are built in
 * the constructor and shared by the handlers, so Load must run before any Sign In click. A match
 * hides this form and shows frmmdi; Exit ends the application.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace Hospital_managment_syste
{
    public partial class frmlogin
    {
        private ADODB.Connection cn;

        private ADODB.Recordset rs;

        public frmlogin()
        {
            this.ResizeBegin += new global::System.EventHandler(this.frmlogin_ResizeBegin);
            this.Disposed += new global::System.EventHandler(this.frmlogin_Disposed);
            this.Load += new global::System.EventHandler(this.frmlogin_Load);
            cn = new ADODB.Connection();
            rs = new ADODB.Recordset();
            // cn and rs exist before InitializeComponent runs, so the Disposed handler never sees
            // a null connection.
            InitializeComponent();
        }

        private void frmlogin_Disposed(object sender, global::System.EventArgs e)
        {
            cn.Close();
        }

        private void frmlogin_Load(object sender, global::System.EventArgs e)
        {
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=D:\\Sample User\\projects\\Sample User projects\\VB.net login nd splash\\db1.mdb";
            cn.Open("", "", "", -1);
        }

        private void Button2_Click(object sender, global::System.EventArgs e)
        {
            ProjectData.EndApp();
        }

        private void Button1_Click(object sender, global::System.EventArgs e)
        {
            bool found = false;
            string sql = "select * from login where username = ?";
            if (Strings.Trim(TextBox2.Text) == "" || Strings.Trim(TextBox1.Text) == "")
            {
                Interaction.MsgBox("enter user name and password", MsgBoxStyle.OkOnly, null);
                TextBox1.Select();
            }
            else
            {
                var cmd = new ADODB.Command { ActiveConnection = cn, CommandText = sql };
                // The user name is bound to the ? placeholder as a parameter of up to 255 wide
                // characters, not spliced into the SQL text.
                cmd.Parameters.Append(cmd.CreateParameter("username", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, TextBox1.Text));
                rs.Open(cmd, global::System.Type.Missing, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified, -1);
                while (!rs.EOF)
                {
                    // The C# comparison is ordinal and case-sensitive, so a returned row must
                    // still match exactly; column 0 must hold the user name and column 1 the
                    // salt:hash text.
                    if (TextBox1.Text == Conversions.ToString(rs.Fields[0].Value) && PasswordMatches(TextBox2.Text, rs.Fields[1].Value))
                    {
                        found = true;
                        break;
                    }
                    rs.MoveNext();
                }
                // Closing here lets the same recordset be reopened on the next click.
                rs.Close();
                if (found)
                {
                    this.Hide();
                    Hospital_managment_syste.My.MyProject.Forms.frmmdi.Show();
                }
                else
                {
                    Interaction.MsgBox("Login failed", MsgBoxStyle.OkOnly, null);
                }
            }
        }

        // The password column holds "salt:hash", both base64: the hash is PBKDF2-SHA256 of the password.
        private static bool PasswordMatches(string password, object stored)
        {
            string[] parts = Conversions.ToString(stored).Split(':');
            // Derives 32 bytes with 100000 SHA-256 iterations; a stored value without a colon has
            // one part, so reading parts[1] throws, and a second colon splits off an ignored third
            // part.
            using (var pbkdf2 = new global::System.Security.Cryptography.Rfc2898DeriveBytes(password, global::System.Convert.FromBase64String(parts[0]), 100000, global::System.Security.Cryptography.HashAlgorithmName.SHA256))
            {
                // 32 bytes encode to 44 base64 characters, so parts[1] must be exactly that
                // string, padding included.
                return global::System.Convert.ToBase64String(pbkdf2.GetBytes(32)) == parts[1];
            }
        }

        private void frmlogin_ResizeBegin(object sender, global::System.EventArgs e)
        {
            this.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
            this.FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.None;
        }

        private void LinkLabel1_LinkClicked(object sender, global::System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
        {
        }
    }
}

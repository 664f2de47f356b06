/*
 * Drives the login flow through the default form instances: the splash's tick hands on to the
 * login, and SignIn fills the two text boxes and clicks Button1. Press captures any MsgBox that
 * the click opens by polling the open forms from a timer, so the modal box is read and closed
 * without a user. The tests share these default forms, so each test resets them afterwards and the
 * tests run one at a time.
 */
using System;
using System.Reflection;
using System.Windows.Forms;
using Hospital_managment_syste.My;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Hospital.Tests
{
    public class LoginTests : IDisposable
    {
        // Presses the button and answers the modal MsgBox it opens; returns its text, or null when none came.
        internal static string Press(Button button)
        {
            string text = null;
            // PerformClick does not return while the modal box is open, so this timer, ticking
            // every 50 ms inside the box's own message loop, is what finds and closes it.
            var timer = new Timer { Interval = 50 };
            timer.Tick += (s, e) =>
            {
                foreach (Form form in Application.OpenForms)
                    if (form.GetType().Name == "MessageBoxForm")
                    {
                        // The box keeps its text in a private field, read here by reflection; the
                        // field name must match the form type's own.
                        text = (string)form.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(form);
                        form.Close();
                        return;
                    }
            };
            timer.Start();
            button.PerformClick();
            timer.Dispose();
            return text;
        }

        private static Hospital_managment_syste.frmlogin SignIn(string user, string password, out string message)
        {
            var login = MyProject.Forms.frmlogin;
            login.Show();
            login.TextBox1.Text = user;
            login.TextBox2.Text = password;
            message = Press(login.Button1);
            return login;
        }

        public void Dispose()
        {
            // Clearing the default instances makes the next test build new forms instead of
            // reusing a hidden or closed one.
            MyProject.Forms.frmlogin = null;
            MyProject.Forms.frmmdi = null;
        }

        [Fact]
        public void SplashHandsOnToLogin()
        {
            var splash = MyProject.Forms.frmsplash;
            splash.Show();
            splash.Timer1.Stop();
            // Runs the tick handler now instead of waiting out the 3000 ms interval; the timer is
            // stopped first so it cannot fire again later.
            typeof(Timer).GetMethod("OnTick", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(splash.Timer1, new object[] { EventArgs.Empty });
            Assert.False(splash.Visible);
            Assert.True(MyProject.Forms.frmlogin.Visible);
            MyProject.Forms.frmsplash = null;
        }

        [Fact]
        public void ShippedUserOpensMdiAndHidesLogin()
        {
            var login = SignIn("admin", "admin", out string message);
            Assert.Null(message);
            Assert.True(MyProject.Forms.frmmdi.Visible);
            Assert.False(login.Visible);
        }

        [Fact]
        public void ShippedPasswordIsNotStoredAsTyped()
        {
            var cn = new ADODB.Connection();
            cn.Open("Data Source=db1.mdb", "", "", -1);
            var rs = new ADODB.Recordset();
            rs.Open("select password from login where username = 'admin'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified, -1);
            Assert.NotEqual("admin", rs.Fields[0].Value);
            rs.Close();
            cn.Close();
        }

        [Fact]
        public void WrongPasswordFails()
        {
            var login = SignIn("admin", "wrong", out string message);
            Assert.Equal("Login failed", message);
            // The backing field is checked because reading the frmmdi property would create the
            // form.
            Assert.Null(MyProject.Forms.m_frmmdi);
            Assert.True(login.Visible);
        }

        [Theory]
        [InlineData("admin", " ")]
        [InlineData("", "admin")]
        public void EmptyFieldAsksForBoth(string user, string password)
        {
            SignIn(user, password, out string message);
            Assert.Equal("enter user name and password", message);
            Assert.Null(MyProject.Forms.m_frmmdi);
        }
    }
}

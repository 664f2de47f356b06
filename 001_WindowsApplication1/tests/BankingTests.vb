' Tests the banking main form, its splash and the login through the shared default form instances.
' Parallel runs are off and Dispose clears those instances so each test builds fresh forms.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class BankingTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.frmlogin = Nothing
        MyProject.Forms.frmsplash = Nothing
        MyProject.Forms.Bankingmnanagementsystem = Nothing
    End Sub

    Private Shared Sub Tick(ByVal timer As Timer)
        ' Calls the protected OnTick so the Tick handler runs at once, without a message loop.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub LoadDisablesMenuAndShowsSplashInside()
        Dim main = MyProject.Forms.Bankingmnanagementsystem
        main.Show()
        Assert.False(main.MenuStrip1.Enabled)
        Assert.Same(main, MyProject.Forms.frmsplash.MdiParent)
        Assert.True(MyProject.Forms.frmsplash.Visible)
    End Sub

    <Fact>
    Public Sub FifthTickShowsLogin()
        Dim main = MyProject.Forms.Bankingmnanagementsystem
        main.Show()
        Assert.True(main.Timer1.Enabled)
        ' Stopping the timer keeps real ticks out of the count, so only the manual ticks below are
        ' counted.
        main.Timer1.Stop()
        For i = 1 To 4
            Tick(main.Timer1)
        Next
        ' Reads the backing field, because reading the frmlogin property would create the form.
        Assert.Null(MyProject.Forms.m_frmlogin)
        Tick(main.Timer1)
        Assert.True(MyProject.Forms.frmlogin.Visible)
    End Sub

    <Fact>
    Public Sub SignInOpensHospitalMdi()
        Dim login = MyProject.Forms.frmlogin
        login.Show()
        login.TextBox1.Text = "admin"
        login.TextBox2.Text = "admin"
        login.Button1.PerformClick()
        Assert.True(Hospital_managment_syste.My.MyProject.Forms.frmmdi.Visible)
        Assert.False(login.Visible)
    End Sub
End Class

''' <summary>
''' The login the splash opens behind the trial check, the main window it brings up with the
''' user's menus, Log Off and System > About.
''' </summary>
Public Class LoginTests
    Implements IDisposable

    Public Sub New()
        Ui.FreshDb()
        ' The 1 in the third column is what makes this user log in as PersonType.Manager below.
        CLayer.executeUpdate("insert into users values('mgr','m1',1)")
        ' Starting from Operator lets the refused login show the value unchanged; Dispose puts
        ' Admin back for other tests.
        CLayer.loginUser = PersonType.Operator
        ' Created but not shown; a successful login is what makes it visible.
        CLayer.mainForm = New FrmMain
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CLayer.mainForm.Hide()
        CLayer.loginUser = PersonType.Admin
    End Sub

    Private Function LogIn(ByVal name As String, ByVal pass As String) As FrmLogin
        Dim f As New FrmLogin
        f.Show()
        f.TxtUser.Text = name
        f.TxtPass.Text = pass
        Ui.Click(f.BtnOK)
        Return f
    End Function

    ''' <summary>Runs act once from the message loop, e.g. while a dialog is up.</summary>
    Private Sub Later(ByVal act As Action)
        ' The 300 ms delay lets the caller's next statement open its modal window before act looks
        ' for it.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               ' Disposing before act stops the timer, so act runs once even if it
                               ' opens a modal window that keeps the message loop turning.
                               t.Dispose()
                               act()
                           End Sub
        t.Start()
    End Sub

    Private Function Rights(ByVal m As FrmMain) As Boolean()
        ' Seven flags in a fixed order; the manager test expects only the last one, MnuBilling, to
        ' stay enabled.
        Return New Boolean() {m.MnuPchEntry.Enabled, m.MnuPchModify.Enabled, m.MnuPItemSumm.Enabled, m.MnuProfitStmt.Enabled, m.MnuUserSett.Enabled, m.MnuStockEdit.Enabled, m.MnuBilling.Enabled}
    End Function

    <Fact>
    Public Sub AdminGetsEveryMenu()
        Dim f As FrmLogin = LogIn("admin", "admin")
        Assert.False(f.Visible)
        Assert.Equal(PersonType.Admin, CLayer.loginUser)
        Assert.Equal("admin", CLayer.userName)
        Assert.True(CLayer.mainForm.Visible)
        Assert.Equal(New Boolean() {True, True, True, True, True, True, True}, Rights(CLayer.mainForm))
        Assert.Equal("User :  admin", CLayer.mainForm.Status1.Text)
        ' The status label sits on a strip whose parent is the main window, and that strip is
        ' shown.
        Assert.Same(CLayer.mainForm, CLayer.mainForm.Status1.Owner.Parent)
        Assert.True(CLayer.mainForm.Status1.Owner.Visible)
    End Sub

    <Fact>
    Public Sub ManagerLosesSixItems()
        LogIn("mgr", "m1")
        Assert.Equal(PersonType.Manager, CLayer.loginUser)
        Assert.Equal(New Boolean() {False, False, False, False, False, False, True}, Rights(CLayer.mainForm))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Ui.Watch()
        Dim f As FrmLogin = LogIn("admin", "mgr")
        Assert.Equal(1, Ui.Messages.Count)
        Assert.True(f.Visible)
        Assert.False(CLayer.mainForm.Visible)
        Assert.Equal(PersonType.Operator, CLayer.loginUser)
        ' The refused login form is still open, so it is disposed here.
        f.Dispose()
    End Sub

    <Fact>
    Public Sub LogOffLeadsToTheNextUsersMenus()
        LogIn("mgr", "m1")
        Dim old As FrmMain = CLayer.mainForm
        ' Queued before the click because the Log Off click does not return until the login it
        ' opens is answered; the handler logs in as admin from there.
        Later(Sub()
                  Dim f As FrmLogin = Application.OpenForms("FrmLogin")
                  f.TxtUser.Text = "admin"
                  f.TxtPass.Text = "admin"
                  Ui.Click(f.BtnOK)
              End Sub)
        old.LogOffToolStripMenuItem1.PerformClick()
        ' The old window is disposed and a new one takes CLayer.mainForm, with the admin's full
        ' menus.
        Assert.True(old.IsDisposed)
        Assert.NotSame(old, CLayer.mainForm)
        Assert.True(CLayer.mainForm.Visible)
        Assert.Equal(New Boolean() {True, True, True, True, True, True, True}, Rights(CLayer.mainForm))
    End Sub

    <Fact>
    Public Sub AboutOpensOverTheMainWindowAndClosesFromItsLink()
        LogIn("admin", "admin")
        Dim about As FrmSpalsh = Nothing
        Dim owner As Form = Nothing
        Dim text As String = Nothing
        ' Owner and label text are read inside the handler, while the window is still open.
        Later(Sub()
                  about = Application.OpenForms("FrmSpalsh")
                  owner = about.Owner
                  text = about.LabRead.Text
                  Assert.True(about.LabClose.Visible)
                  ' OnLinkClicked is protected, so it is invoked through reflection with the
                  ' label's first link, acting as a click.
                  about.LabClose.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(about.LabClose, New Object() {New LinkLabelLinkClickedEventArgs(about.LabClose.Links(0))})
              End Sub)
        CLayer.mainForm.MnuSysAbout.PerformClick()
        Assert.Same(CLayer.mainForm, owner)
        Assert.Contains("make no warranty", text)
        Assert.True(about.IsDisposed)
        Assert.True(CLayer.mainForm.Enabled)
    End Sub
End Class

''' <summary>
''' Shows a splash screen at startup, or an about dialog when showAbout is called; LabClose being
''' visible tells the two modes apart. Load fills ten heading/note pairs and the product labels, and
''' Timer1 rotates the pairs. In splash mode the first tick stops the timer, runs TrialCheck and
''' regiCheck, discards the form and opens FrmLogin. showAbout must make LabClose visible before
''' ShowDialog, so that Load and every tick see about mode and the form stays open until it is
''' clicked.
''' </summary>
Public Class FrmSpalsh
    ''' <summary>
    ''' C is the last index, so h and n each hold C + 1 = 10 messages; the tick wraps j after C.
    ''' </summary>
    Const C As Integer = 9
    Dim j, k As Integer
    Dim h(C), n(C) As String
    Private Sub FrmSpalsh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        ' During the splash a click is ignored, so the form cannot close before the tick runs the
        ' startup checks.
        If LabClose.Visible Then
            Close() ' Mono: a modal dialog disposed without Close leaves its owner disabled
            Dispose(True)
        End If

    End Sub
    Public Sub showAbout(ByVal f As Form)
        ' While the about dialog is open, the messages rotate every four seconds.
        Timer1.Interval = 4000
        Dim s As String = "Though we have used our best efforts to make this a perfect, error free" + vbCrLf
        s = s + "and easy to use software,the developers make no warranty of any kind" + vbCrLf
        s = s + "with regard to this program. The developers shall not be liable in any" + vbCrLf
        s = s + "event for incidental or consequential damages or losses in connection" + vbCrLf
        s = s + "with, or arising out of the performance or use of this software." + vbCrLf
        s = s + "In the case any  extra modifications extra amount will be charged."
        LabRead.Text = s
        LabClose.Visible = True
        ' The form grows by the disclaimer label's height plus an 8-pixel margin, so the text fits
        ' below the existing layout.
        Me.Height = Me.Height + LabRead.Height + 8
        Me.ShowDialog(f)
    End Sub
    Private Sub FrmSpalsh_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        h(0) = "Sample Software Services, Lakeview"
        n(0) = "E-mail: contact@samplesoft.example"
        h(1) = "Software Development ..."
        n(1) = "Software for office,personal and business needs"
        h(2) = "Software Development ..."
        n(2) = "Reliable,Simple and User friendly software"
        h(3) = "Software Development ..."
        n(3) = "Prompt and Perfect Customer Service"
        h(3) = "Data Processing Works"
        n(3) = "Back Office and Personal Data Processing."
        h(4) = "Data Processing Works"
        n(4) = "Data entry, processing and documention works"
        h(5) = "Graphic Designing ..."
        n(5) = "Photo editing and Graphic Designing "
        h(6) = "Web Page Designing and publishing"
        n(6) = "To make you and your business global"
        h(7) = "Software Trainning, Tuition and Projects..."
        n(7) = "For Students, Employees and Job seekers"
        h(8) = "Software Trainning, Tuition and Projects..."
        n(8) = "C++ ,JAVA, VB.NET, C#.NET, ASP.NET etc."
        h(9) = "Software Trainning, Tuition and Projects..."
        n(9) = "Academic Projects for Students"
        ' Load shows the first pair at once, so the first tick shows index 0 again before
        ' advancing.
        LabH.Text = h(0)
        LabN.Text = n(0)
        LabPrd.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
        LabTit.Text = My.Application.Info.Title
        LabDesc.Text = My.Application.Info.Description
        ' The connection string points to the database file in the executable's startup folder.
        str = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\mobdb.mdb;Persist Security Info=False;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
    End Sub

    Private Sub LabClose_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LabClose.LinkClicked
        Close()
        Dispose(True)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        LabH.Text = h(j)
        LabN.Text = n(j)

        j = j + 1
        k = 1
        ' j runs 0 to 9; after h(9) is shown, j becomes 10, which exceeds C, so it wraps to 0.
        If j > C Then j = 0
        ' A hidden LabClose means splash mode, so the first tick ends the splash.
        If LabClose.Visible = False Then
            Timer1.Enabled = False
            TrialCheck(Today.Month, Today.Year)
            regiCheck()
            Me.Dispose(True)
            Me.Close()
            ' The login form opens non-modally after the splash is gone.
            Dim frm As FrmLogin = New FrmLogin()
            frm.Show()
        End If

    End Sub
End Class

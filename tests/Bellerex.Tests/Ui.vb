Imports System.IO
Imports System.Reflection

''' <summary>
''' Test helpers: a fresh database made from mobdb.sql, message boxes answered from a timer, and
''' keys and clicks sent to the program's controls. Every test runs one at a time (see below).
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
Public Module Ui
    ''' <summary>The text of each message box closed since the last Watch.</summary>
    Public Messages As New List(Of String)
    Private answers As Queue(Of DialogResult)
    Private WithEvents timer As Timer

    ''' <summary>Makes a new database from mobdb.sql and points CLayer at it.</summary>
    Public Function FreshDb() As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".mdb")
        CLayer.str = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & ";Persist Security Info=False"
        CLayer.executeUpdate(File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mobdb.sql")))
        Return path
    End Function

    ''' <summary>
    ''' From now on every message box on this thread is closed as it opens, with the next of the
    ''' given answers (OK, or Yes for a question, when none is left); its text goes into Messages.
    ''' </summary>
    Public Sub Watch(ByVal ParamArray answer() As DialogResult)
        Messages.Clear()
        answers = New Queue(Of DialogResult)(answer)
        If timer IsNot Nothing Then timer.Dispose()
        timer = New Timer
        timer.Interval = 50
        timer.Start()
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In New ArrayList(Application.OpenForms)
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                Dim b As MessageBoxButtons = f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                If answers.Count > 0 Then
                    f.DialogResult = answers.Dequeue()
                ElseIf b = MessageBoxButtons.YesNo Or b = MessageBoxButtons.YesNoCancel Then
                    f.DialogResult = DialogResult.Yes
                Else
                    f.DialogResult = DialogResult.OK
                End If
            End If
        Next
    End Sub

    ''' <summary>Sends a typed character (Chr(13) for Enter) to a control's KeyPress handlers.</summary>
    Public Sub Key(ByVal c As Control, ByVal ch As Char)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {New KeyPressEventArgs(ch)})
    End Sub

    ''' <summary>Sends a key such as F1 to a control's KeyDown handlers.</summary>
    Public Sub KeyDown(ByVal c As Control, ByVal k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {New KeyEventArgs(k)})
    End Sub

    ''' <summary>Raises a control's Click handlers, as a mouse click does.</summary>
    Public Sub Click(ByVal c As Object)
        c.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Lets the message loop run for a while, so that timers fire.</summary>
    Public Sub Pump(ByVal ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Module

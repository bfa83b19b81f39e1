' CtrlLib.NumText on a plain form: its content checks and their messages, and its keys and colours.
Public Class NumTextTests
    Implements IDisposable
    Private f As New Form
    Private n As New CtrlLib.NumText
    Private nxt As New TextBox

    Public Sub New()
        f.Controls.AddRange(New Control() {n, nxt})
        f.Show()
        Ui.Watch()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    <Fact>
    Public Sub NumericAndIntegerChecks()
        n.ContentType = CtrlLib.TextType.NumericOnly
        n.Text = "12.5"
        n.Text = "12x"
        n.Text = ""
        n.ContentType = CtrlLib.TextType.IntegerOnly
        n.Text = "7"
        n.Text = "7.5"
        n.Text = "x"
        n.TextChangeMessage = "Whole pieces"
        n.Text = "7.25"
        n.ContentType = CtrlLib.TextType.NoType
        n.Text = "any"
        Ui.Pump(200)
        Assert.Equal(New String() {"Error : Enter only numeric values", "Error : Enter only Integer value", "Error : Enter only numeric value", "Whole pieces"}, Ui.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub EnterEscapeAndFocusColour()
        n.GetKeyPress = True
        n.NextControl = nxt
        n.FocusColor = Drawing.Color.Yellow
        nxt.Focus()
        n.BackColor = Drawing.Color.White
        n.Focus()
        ' FocusColor replaces the back colour on focus, and the White set just before comes back
        ' when Enter moves focus on.
        Assert.Equal(Drawing.Color.Yellow, n.BackColor)
        n.Text = "abc"
        Ui.Key(n, ChrW(27))
        Assert.Equal("", n.Text)
        n.ContentType = CtrlLib.TextType.NumericOnly
        n.Text = "5"
        Ui.Key(n, ChrW(13))
        Assert.True(nxt.Focused)
        Assert.Equal(Drawing.Color.White, n.BackColor)
        n.Focus()
        n.Text = "5x"
        ' Invalid text keeps focus. Index 1 is the Enter message, after the one raised when "5x"
        ' was set.
        Ui.Key(n, ChrW(13))
        Ui.Pump(200)
        Assert.False(nxt.Focused)
        Assert.Equal("Enter only numeric values", Ui.Messages(1))
    End Sub
End Class

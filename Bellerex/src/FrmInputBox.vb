''' <summary>
''' Asks for a starting and an ending date. s1 and s2 are date text (dd-MMM-yyyy, no time) for
''' the callers' #s1# and #s2# literals.
''' </summary>
Public Class FrmInputBox
    Public s1, s2 As String
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal title As String, ByVal prompt As String)
        Me.New()
        Text = title
        LblPrompt.Text = prompt
    End Sub
    Private Sub FrmInputBox_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Mono: a closed dialog left owned reaches its owner from the finalizer and fails there.
        Owner = Nothing
    End Sub

    ''' <summary>Shows the box modally over Owner; True on OK, False on Cancel.</summary>
    Public Function showDateBox(ByVal title As String, ByVal prompt As String) As Boolean
        Text = title
        LblPrompt.Text = prompt
        If ShowDialog(Owner) = Windows.Forms.DialogResult.OK Then
            s1 = Format(DtpFrom.Value, "dd-MMM-yyyy")
            s2 = Format(DtpTo.Value, "dd-MMM-yyyy")
            Return True
        End If
        Return False
    End Function
End Class

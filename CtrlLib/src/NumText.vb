Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Public Enum TextType
    ''' <summary>No Type - default value.</summary>
    [NoType]
    ''' <summary>Numeric characters.</summary>
    [NumericOnly]
    ''' <summary>Integer value only.</summary>
    [IntegerOnly]
    ' Names the forms' designers use for the three types above.
    [UpperCase] = NoType
    [AllCharacters] = NoType
    [Text] = NoType
    [ASCII] = NoType
    [String] = NoType
    [TypeDigit] = NoType
    [TwoDigitFloat] = NumericOnly
    [Numeric] = NumericOnly
    [TypeFloat] = NumericOnly
    [Number] = NumericOnly
    [Integer] = IntegerOnly
End Enum
Partial Public Class NumText
    Inherits System.Windows.Forms.TextBox
    Private nc As Control
    Private msg As String
    Private kp As Boolean
    Private dtype As TextType
    Private focColor As Drawing.Color
    Private bacColor As Drawing.Color

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(pe)
    End Sub
    Public Property NextControl() As Control
        Get
            Return nc
        End Get
        Set(ByVal Value As Control)
            nc = Value
        End Set
    End Property
    ''' <summary>
    ''' Sets whether the control at the time of pressing the Enter-key moves to the next control or not.
    ''' </summary>
    Public Property GetKeyPress() As Boolean
        Get
            Return kp
        End Get
        Set(ByVal Value As Boolean)
            kp = Value
        End Set
    End Property
    ''' <summary>
    ''' Sets the message to be displayed to the user when the text validation fails.
    ''' </summary>
    Public Property TextChangeMessage() As String
        Get
            Return msg
        End Get
        Set(ByVal Value As String)
            msg = Value
        End Set
    End Property
    ''' <summary>
    ''' Sets the TextType Enum value that forms the base of the validations to be carried out.
    ''' </summary>
    Public Property ContentType() As TextType
        Get
            Return dtype
        End Get
        Set(ByVal Value As TextType)
            dtype = Value
        End Set
    End Property
    Public Property FocusColor() As Color
        Get
            Return focColor
        End Get
        Set(ByVal Value As Color)
            focColor = Value
        End Set
    End Property

    'NumText validation
    Private Sub NumText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.TextChanged
        ' This runs on every text change, including values set from code, so assigning invalid
        ' text from code also shows the message.
        Select Case dtype
            Case TextType.IntegerOnly
                ' Empty text is allowed so that clearing the box, including by Escape, shows
                ' no warning; the bad text is left in place and selected.
                If Text <> "" And Not IsNumeric(Text) Then
                    ' A custom message replaces the built-in one for every failure.
                    If msg = "" Then
                        MsgBox("Error : Enter only numeric value", MsgBoxStyle.Exclamation)
                    Else
                        MsgBox(msg)
                    End If
                    ' Selecting everything lets the next keystroke overwrite the rejected
                    ' text.
                    Me.SelectAll()
                    Me.Focus()
                ElseIf InStr(Text, ".") > 0 Then
                    If msg = "" Then
                        MsgBox("Error : Enter only Integer value", MsgBoxStyle.Exclamation)
                    Else
                        MsgBox(msg)
                    End If
                    Me.SelectAll()
                    Me.Focus()
                End If
            Case TextType.NumericOnly
                If Text <> "" And Not IsNumeric(Text) Then
                    If msg = "" Then
                        MsgBox("Error : Enter only numeric values", MsgBoxStyle.Exclamation)
                    Else
                        MsgBox(msg)
                    End If
                    Me.SelectAll()
                    Me.Focus()
                End If
        End Select
    End Sub

    Private Sub NumText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Both Enter and Escape need GetKeyPress set to True.
        If Asc(e.KeyChar) = Keys.Enter And kp = True Then
            ' Only NumericOnly content is rechecked here; other types move on without a check.
            If Text <> "" And Not IsNumeric(Text) And dtype = TextType.NumericOnly Then
                If msg = "" Then
                    MsgBox("Enter only numeric values")
                Else
                    MsgBox(msg)
                End If
                Me.SelectAll()
                Me.Focus()
            Else
                ' With no NextControl set, Enter leaves focus where it is.
                If nc IsNot Nothing Then
                    nc.Focus()
                End If
            End If
        ElseIf Asc(e.KeyChar) = Keys.Escape And kp = True Then
            Text = ""
        End If
    End Sub

    Private Sub NumText_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter
        ' The current colour must be saved before FocusColor is applied so that Leave can
        ' restore it.
        bacColor = BackColor
        BackColor = focColor
    End Sub

    Private Sub NumText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        BackColor = bacColor
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class

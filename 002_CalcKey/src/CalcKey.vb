' Turns a grid of twelve key controls into a single keypad that reports which key was pressed.
' Each Click handler records a numeric code and a display text for its key in the two private
' fields and then raises CalcKeyChanged, so a host form reads CalcKeyValue and CalcKeyText from
' its event handler. The digits 0 to 9 use their own value as the code, while C and E use the
' negative codes -1 and -2. A separate pair of MouseDown and MouseUp handlers per key shows a
' matching control whose name ends in R only while the mouse button is held on that key.
Imports System.ComponentModel
Partial Public Class CalcKey

    ''' <summary>
    ''' Calls InitializeComponent so the Key controls exist before any of the Handles clauses below
    ''' can route events to this class.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Holds the code of the last key clicked: 0 to 9 for digits, -1 for C, -2 for E, so a caller
    ''' can test for a value below zero to tell the two command keys from digits.
    ''' </summary>
    Private _CalcKeyValue As Long
    ''' <summary>
    ''' Holds the one-character label of the last key clicked; it stays Nothing until the first
    ''' click, because nothing here assigns it earlier.
    ''' </summary>
    Private _CalcKeyText As String

    ''' <summary>
    ''' DefaultValue only informs the designer and property grid; the field starts at 0 because that
    ''' is the Long default, which also matches the code of key 0.
    ''' </summary>
    <DefaultValue(0)> _
    Public ReadOnly Property CalcKeyValue() As Long
        Get
            Return _CalcKeyValue
        End Get
    End Property

    ''' <summary>
    ''' DefaultValue("") does not initialise the field, so before any key is clicked this property
    ''' returns Nothing rather than an empty string.
    ''' </summary>
    <DefaultValue("")> _
    Public ReadOnly Property CalcKeyText() As String
        Get
            Return _CalcKeyText
        End Get
    End Property

    ''' <summary>
    ''' The sender passed on is the clicked key control, not this keypad, and e is the click's own
    ''' EventArgs, so handlers should use the properties rather than sender to learn which key was
    ''' pressed.
    ''' </summary>
    Public Event CalcKeyChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Every Click handler sets both fields before raising the event, so a handler reading the
    ''' properties sees the key just pressed; raising first would expose the previous key's values.
    ''' </summary>
    Private Sub Key9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Key9.Click
        _CalcKeyValue = 9
        _CalcKeyText = "9"
        RaiseEvent CalcKeyChanged(sender, e)
    End Sub

    Private Sub Key8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Key8.Click
        _CalcKeyValue = 8
        _CalcKeyText = "8"
        RaiseEvent CalcKeyChanged(sender, e)
    End Sub

    Private Sub Key7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Key7.Click
        _CalcKeyValue = 7
        _CalcKeyText = "7"
        RaiseEvent CalcKeyChanged(sender, e)
    End Sub

    Private Sub Key6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Key6.Click
        _CalcKeyValue = 6
        _CalcKeyText = "6"
        RaiseEvent CalcKeyChanged(sender, e)
    End Sub

    Private Sub Key5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Key5.Click
        _CalcKeyValue = 5
        _CalcKeyText = "5"
        RaiseEvent CalcKeyChanged(sender, e)
    End Sub

    Private Sub Key4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Key4.Click
        _CalcKeyValue = 4
        _CalcKeyText = "4"
        RaiseEvent CalcKeyChanged(sender, e)
    End Sub

    Private Sub Key3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Key3.Click
        _CalcKeyValue = 3
        _CalcKeyText = "3"
        RaiseEvent CalcKeyChanged(sender, e)
    End Sub

    Private Sub Key2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Key2.Click
        _CalcKeyValue = 2
        _CalcKeyText = "2"
        RaiseEvent CalcKeyChanged(sender, e)
    End Sub

    Private Sub Key1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Key1.Click
        _CalcKeyValue = 1
        _CalcKeyText = "1"
        RaiseEvent CalcKeyChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Key 0 sets the same value the Long field holds before any click, so a caller cannot tell "0
    ''' pressed" from "nothing pressed yet" by CalcKeyValue alone; CalcKeyText is "0" in the first
    ''' case and Nothing in the second.
    ''' </summary>
    Private Sub Key0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Key0.Click
        _CalcKeyValue = 0
        _CalcKeyText = "0"
        RaiseEvent CalcKeyChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Example: clicking 7 and then C leaves CalcKeyValue at 7 after the first event and at -1
    ''' after the second, with CalcKeyText going from "7" to "C".
    ''' </summary>
    Private Sub KeyC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KeyC.Click
        _CalcKeyValue = -1
        _CalcKeyText = "C"
        RaiseEvent CalcKeyChanged(sender, e)
    End Sub

    ''' <summary>
    ''' E reports -2 and text "E"; like C, it only reports the key, and any action it triggers is up
    ''' to the handler of CalcKeyChanged.
    ''' </summary>
    Private Sub KeyE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KeyE.Click
        _CalcKeyValue = -2
        _CalcKeyText = "E"
        RaiseEvent CalcKeyChanged(sender, e)
    End Sub

    ''' <summary>
    ''' MouseDown makes Key9R visible and the matching MouseUp hides it again, giving feedback while
    ''' the key is held; these handlers do not touch the fields or raise the event, which only Click
    ''' does.
    ''' </summary>
    Private Sub Key9_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key9.MouseDown
        Key9R.Visible = True
    End Sub

    Private Sub Key9_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key9.MouseUp
        Key9R.Visible = False
    End Sub

    Private Sub Key8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key8.MouseDown
        Key8R.Visible = True
    End Sub
    Private Sub Key8_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key8.MouseUp
        Key8R.Visible = False
    End Sub

    Private Sub Key7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key7.MouseDown
        Key7R.Visible = True
    End Sub
    Private Sub Key7_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key7.MouseUp
        Key7R.Visible = False
    End Sub

    Private Sub Key6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key6.MouseDown
        Key6R.Visible = True
    End Sub
    Private Sub Key6_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key6.MouseUp
        Key6R.Visible = False
    End Sub

    Private Sub Key5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key5.MouseDown
        Key5R.Visible = True
    End Sub
    Private Sub Key5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key5.MouseUp
        Key5R.Visible = False
    End Sub

    Private Sub Key4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key4.MouseDown
        Key4R.Visible = True
    End Sub
    Private Sub Key4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key4.MouseUp
        Key4R.Visible = False
    End Sub

    Private Sub Key3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key3.MouseDown
        Key3R.Visible = True
    End Sub
    Private Sub Key3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key3.MouseUp
        Key3R.Visible = False
    End Sub

    Private Sub Key2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key2.MouseDown
        Key2R.Visible = True
    End Sub
    Private Sub Key2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key2.MouseUp
        Key2R.Visible = False
    End Sub

    Private Sub Key1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key1.MouseDown
        Key1R.Visible = True
    End Sub
    Private Sub Key1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key1.MouseUp
        Key1R.Visible = False
    End Sub

    Private Sub Key0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key0.MouseDown
        Key0R.Visible = True
    End Sub
    Private Sub Key0_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Key0.MouseUp
        Key0R.Visible = False
    End Sub

    Private Sub KeyC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KeyC.MouseDown
        KeyCR.Visible = True
    End Sub
    Private Sub KeyC_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KeyC.MouseUp
        KeyCR.Visible = False
    End Sub

    Private Sub KeyE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KeyE.MouseDown
        KeyER.Visible = True
    End Sub
    ''' <summary>
    ''' As with the other keys, KeyER stays visible if KeyE receives a MouseDown without a later
    ''' MouseUp.
    ''' </summary>
    Private Sub KeyE_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KeyE.MouseUp
        KeyER.Visible = False
    End Sub

End Class

Imports System.Reflection
Imports Welsavik.TouchKeyboard
Imports Xunit

''' <summary>
''' The keyboard as frmRestaurantObservaciones sets it up: all keys, Caps Lock on and locked, Esc
''' hiding it.
''' </summary>
Public Class TouchKeyBoardTests
    Implements IDisposable

    Private ReadOnly frm As New Form
    Private ReadOnly txtReferencia As New TextBox
    Private ReadOnly teclado As New TouchKeyBoard

    Public Sub New()
        frm.Controls.Add(txtReferencia)
        teclado.Parent = frm
        teclado.Dock = DockStyle.Bottom
        teclado.KeyBoardType = IKeyboard.KBType.All
        teclado.setCapsLock(True)
        IKeyboard.AllowChangeCapsLock = False
        IKeyboard.HideOnEscape = True
        frm.Show()
        teclado.Show()
        txtReferencia.Focus()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IKeyboard.AllowChangeCapsLock = True
        IKeyboard.HideOnEscape = False
        frm.Dispose()
    End Sub

    Private Sub Press(ByVal caption As String)
        Dim key As Button = teclado.Controls.OfType(Of Button)().First(Function(b) b.Text = caption)
        ' A key takes no focus, and PerformClick ignores a control that cannot be selected, so the
        ' click is raised as the mouse raises it.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(key, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Keys_TypeIntoTheFocusedTextBox()
        Press("H")
        Press("7")
        Press("Retroceso")
        Press("1")

        Assert.Equal("H1", txtReferencia.Text)
    End Sub

    <Fact>
    Public Sub CapsLockKey_IsIgnoredWhileLocked_AndShiftLastsOneKey()
        Press("Bloq Mayús")
        Press("Shift")
        Press("a")
        Press("B")
        Press("Shift")
        Press("!")

        Assert.Equal("aB!", txtReferencia.Text)
    End Sub

    <Fact>
    Public Sub EscKey_HidesTheKeyboard()
        Press("Esc")

        Assert.False(teclado.Visible)
    End Sub

End Class

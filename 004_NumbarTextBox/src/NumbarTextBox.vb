' Wraps a text box, txtNumbar, as a numeric entry control. KeyPress decides which typed characters
' are kept, using AllowDecimal, AllowNegative and MaxLength. KeyUp steps the number with the arrow
' keys and resets some leftover text to 0. Leave clamps the text to Max and Min, and the focus
' handlers swap the background colour. Typed digits are not checked against Max and Min until the
' control loses focus, the arrow keys are used, or Value is set.
Imports System.ComponentModel

Public Class NumbarTextBox

    Inherits System.Windows.Forms.UserControl

    Private m_BorderStyle As System.Windows.Forms.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Private m_AllowDecimal As Boolean = False
    Private m_AllowNegative As Boolean = False
    Private m_FocusColor As Boolean = True
    Private m_GotFoucsColor As Color = Color.Ivory
    ''' <summary>
    ''' No initializer, so this stays at the Color structure default (Color.Empty) until
    ''' LostFoucsColor is assigned. LostFocus then applies that value.
    ''' </summary>
    Private m_LostFoucsColor As Color

    ''' <summary>
    ''' Compared with the full text length in KeyPress, so any "-" and "." characters count toward
    ''' the limit.
    ''' </summary>
    Private m_Maxlength As Long = 10

    Private m_Max As Long = 1000000000
    Private m_Min As Long = 0

    <Description("The value contained in the control"), Category("Appearance")> _
    Public Property Value() As Long
        Get
            ' Val reads the leading numeric part and returns a Double, which is rounded to Long.
            ' For example, "12.7" returns 13 and an empty box returns 0.
            Return Val(txtNumbar.Text)
        End Get
        Set(ByVal Value As Long)
            ' Max is applied before Min, so Min wins if the bounds cross. With Max 5, Min 10 and a
            ' value of 7, the result is 5 and then 10.
            If Value > Max Then Value = Max
            If Value < Min Then Value = Min
            txtNumbar.Text = Value
            Me.Invalidate()
        End Set
    End Property

    <Description("The maximum value contained in the control"), _
        Category("Appearance")> _
    Public Property Max() As Long
        Get
            Return m_Max
        End Get
        Set(ByVal Value As Long)
            m_Max = Value
            Me.Invalidate()
        End Set
    End Property

    <Description("The minimum value contained in the control"), _
        Category("Appearance")> _
    Public Property Min() As Long
        Get
            Return m_Min
        End Get
        Set(ByVal Value As Long)
            m_Min = Value
            Me.Invalidate()
        End Set
    End Property

    <Description("Whether or not to allow to enter Negative number."), _
       Category("Appearance"), DefaultValue(False)> _
    Public Property AllowNegative() As Boolean
        Get
            Return m_AllowNegative
        End Get
        Set(ByVal Value As Boolean)
            m_AllowNegative = Value
            Me.Invalidate(True)
        End Set
    End Property

    <Description("Whether or not to allow to enter decimal number."), _
        Category("Appearance"), DefaultValue(False)> _
    Public Property AllowDecimal() As Boolean
        Get
            Return m_AllowDecimal
        End Get
        Set(ByVal Value As Boolean)
            m_AllowDecimal = Value
            Me.Invalidate()
        End Set
    End Property

    <Description("Whether a control should change the background color according to the enter focus color/leave focus color.  "), Category("Appearance"), DefaultValue(True)> _
    Public Property FocusColor() As Boolean
        Get
            Return m_FocusColor
        End Get
        Set(ByVal Value As Boolean)
            m_FocusColor = Value
            Me.Invalidate()
        End Set
    End Property

    <Description("Returns/sets the background color when control got the focus."), Category("Appearance")> _
    Public Property GotFoucsColor() As Color
        Get
            Return m_GotFoucsColor
        End Get
        Set(ByVal Value As Color)
            m_GotFoucsColor = Value
            Me.Invalidate()
        End Set
    End Property

    <Description("Returns/sets the background color when control lost the focus."), Category("Appearance")> _
    Public Property LostFoucsColor() As Color
        Get
            Return m_LostFoucsColor
        End Get
        Set(ByVal Value As Color)
            m_LostFoucsColor = Value
            Me.Invalidate()
        End Set
    End Property

    <Category("Appearance"), DefaultValue(GetType(System.Windows.Forms.BorderStyle), "Fixed3D")> _
    Public Property BorderStyle() As System.Windows.Forms.BorderStyle
        Get
            Return m_BorderStyle
        End Get
        Set(ByVal Value As System.Windows.Forms.BorderStyle)
            ' The inner text box is only updated when the style actually changes.
            If m_BorderStyle <> Value Then
                m_BorderStyle = Value
                txtNumbar.BorderStyle = Value
                Me.Invalidate()
            End If
        End Set
    End Property

    <Description("Specifies the maximum digits can be enter in to edit control"), Category("Behavior")> _
    Public Property MaxLength() As Long
        Get
            Return m_Maxlength
        End Get
        Set(ByVal Value As Long)
            m_Maxlength = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Every key starts as rejected. Each branch below then sets Handled to the opposite of the
    ''' allowed test. In VB, And binds tighter than Or, so "-" or "." is accepted only while the
    ''' text does not yet contain that character.
    ''' </summary>
    Private Sub txtNumbar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumbar.KeyPress
        e.Handled = True
        If AllowDecimal() = False Then
            If AllowNegative() = True Then
                e.Handled = Not (IsNumeric(e.KeyChar) Or e.KeyChar = "-" And Not (InStr(txtNumbar.Text, "-") <> 0))
            Else
                e.Handled = Not IsNumeric(e.KeyChar)
            End If
        Else
            If AllowNegative() = True Then
                ' Xor has the lowest precedence here. A "-" key makes the left group false, and a
                ' digit or "." makes the right group false. So in practice this acts as an Or of
                ' the two tests.
                e.Handled = Not ((IsNumeric(e.KeyChar) Or e.KeyChar = "." And Not (InStr(txtNumbar.Text, ".") <> 0)) Xor e.KeyChar = "-" And Not (InStr(txtNumbar.Text, "-") <> 0))
            Else
                e.Handled = Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." And Not (InStr(txtNumbar.Text, ".") <> 0))
            End If
        End If

        ' Backspace is always let through, even if the filters above rejected it.
        If e.KeyChar = Chr(8) Then e.Handled = False
        ' With the default MaxLength of 10, a ten-character text rejects every key except
        ' Backspace. This holds whatever text is selected.
        If Len(txtNumbar.Text) >= MaxLength And e.KeyChar <> Chr(8) Then e.Handled = True

        Me.Invalidate()
    End Sub

    Private Sub NumbarTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        ' Val is used for the comparison, and the bound itself is written back as text. With Max
        ' 100 and "250" typed, the text becomes "100".
        If Val(txtNumbar.Text) > Max Then txtNumbar.Text = Max
        If Val(txtNumbar.Text) < Min Then txtNumbar.Text = Min
    End Sub

    Private Sub txtNumbar_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNumbar.KeyUp

        ' Delete on an already empty box puts "0" back, so the text is never left blank after that
        ' key.
        If e.KeyCode = Keys.Delete And txtNumbar.Text = "" Then
            txtNumbar.Text = 0
        End If

        ' A sign and a point with no digits are replaced by 0.
        If txtNumbar.Text = "-." Or txtNumbar.Text = ".-" Then
            txtNumbar.Text = 0
        End If

        Select Case e.KeyCode
            Case Keys.Up
                ' Val reads the leading number, so "5" becomes "6" and "" becomes "1".
                txtNumbar.Text = Val(txtNumbar.Text) + 1
                ' The string is compared numerically against Max. With Max 100 and text "100", Up
                ' gives "101", which is then set back to "100".
                If txtNumbar.Text > Max Then txtNumbar.Text = Max

            Case Keys.Down
                ' Down on an empty box gives "-1". With the default Min of 0, the next line raises
                ' it to "0".
                txtNumbar.Text = Val(txtNumbar.Text) - 1
                If txtNumbar.Text < Min Then txtNumbar.Text = Min
        End Select
        Me.Invalidate()
    End Sub

    Private Sub txtNumbar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumbar.GotFocus
        ' The colour only changes when FocusColor is True. Otherwise BackColor is left as it is.
        If FocusColor() Then txtNumbar.BackColor = GotFoucsColor()
    End Sub

    Private Sub txtNumbar_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumbar.LostFocus
        If FocusColor() Then txtNumbar.BackColor = LostFoucsColor()
    End Sub
End Class

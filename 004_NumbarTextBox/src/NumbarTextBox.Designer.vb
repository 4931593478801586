<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NumbarTextBox
    Inherits System.Windows.Forms.UserControl

    'UserControl 은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtNumbar As System.Windows.Forms.TextBox

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtNumbar = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtNumbar
        '
        Me.txtNumbar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNumbar.BackColor = System.Drawing.SystemColors.Window
        Me.txtNumbar.Location = New System.Drawing.Point(0, 0)
        Me.txtNumbar.MaxLength = 20
        Me.txtNumbar.Multiline = True
        Me.txtNumbar.Name = "txtNumbar"
        Me.txtNumbar.TabIndex = 0
        Me.txtNumbar.Text = "0"
        Me.txtNumbar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNumbar.WordWrap = False
        '
        'NumbarTextBox
        '
        Me.Controls.Add(Me.txtNumbar)
        Me.Name = "NumbarTextBox"
        Me.Size = New System.Drawing.Size(100, 20)
        Me.ResumeLayout(False)

    End Sub

End Class

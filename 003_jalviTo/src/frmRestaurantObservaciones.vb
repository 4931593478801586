' Shows a rounded popup where the user edits a free-text note with an on-screen keyboard. The text
' box is filled with the note passed to the constructor, and btnCerrar writes the box's contents
' to the shared ObservacionConceptoComanda before closing.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports Welsavik.TouchKeyboard


Partial Public Class frmRestaurantObservaciones

    Inherits ShapedForm
    Dim ld_Fila As Integer
    Dim ld_Observ As String

    Public Sub New(idFila As Integer, Observ As String)
        MyBase.New()
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        'Activar en Formularios para hacerlos redondeados

        ld_Fila = idFila
        ld_Observ = Observ
        Me.InitializeComponent()

        teclado.Parent = Panel1
        teclado.Dock = DockStyle.Bottom
        teclado.KeyBoardType = IKeyboard.KBType.All
        ' Caps lock is turned on, and the static flag then stops the user from switching it off.
        teclado.setCapsLock(True)
        IKeyboard.AllowChangeCapsLock = False
        IKeyboard.HideOnEscape = True

    End Sub


    Private teclado As Welsavik.TouchKeyboard.TouchKeyBoard = New Welsavik.TouchKeyboard.TouchKeyBoard


    Private Sub frmRestaurantComplemento_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        teclado.Show()
        txtReferencia.Text = ld_Observ
        txtReferencia.Focus()

    End Sub


    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click

        ' The text is written back whether or not it was edited.
        ObservacionConceptoComanda = txtReferencia.Text
        Me.Close()

    End Sub


End Class

Imports Telerik.WinControls
Public Class frmMostrarImagenProducto


    Public Sub New(ByVal Imagen As Image)
        ' Add this code to the form.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        ' Also, we want a 2 point wide gray border.
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        ' StretchImage fits any picture to 504x415, ignoring its aspect ratio.
        PictureImagen.Image = Imagen
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' In a modal dialog this button also closes the window, because its DialogResult is Cancel.
    ''' </summary>
    Private Sub RadButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton1.Click
        Clipboard.SetDataObject(PictureImagen.Image)
    End Sub
End Class

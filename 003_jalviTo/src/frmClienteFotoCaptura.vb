' Lets the user pick a camera, streams its live frames into the photo box over the client's
' current image, and on save hands whatever image is showing to the client form. Frames come in on
' the camera's own thread, are cloned there, and are passed to the UI thread with BeginInvoke. On
' the UI thread, each frame replaces and then disposes the previous one. Closing the form stops
' the device.
Imports AForge.Video
Imports AForge.Video.DirectShow


Public Class frmClienteFotoCaptura
    Inherits Telerik.WinControls.UI.ShapedForm

    Private CAMARA As VideoCaptureDevice
    Private BMP As Bitmap
    Private ld_idCliente As Integer

    Public Sub New(ByVal idCli As Integer, ByVal Imagen As Image)

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 0
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ld_idCliente = idCli
        imagenFoto.Image = Imagen
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGuardar.Click
        frmClientes.PictureFoto.Image = imagenFoto.Image
        Me.Close()
    End Sub

    Private Sub CAPTURAR(ByVal sender As System.Object,
                         ByVal eventArgs As NewFrameEventArgs)
        ' AForge disposes the frame once this handler returns, so the kept image is its own copy.
        Dim copia As Bitmap = DirectCast(eventArgs.Frame.Clone(), Bitmap)
        Me.BeginInvoke(New Action(Of Bitmap)(AddressOf MostrarFoto), copia)
    End Sub

    Private Sub MostrarFoto(ByVal foto As Bitmap)
        ' Frames already queued by BeginInvoke can land after Stop during closing; they are
        ' disposed instead of shown.
        If CAMARA Is Nothing OrElse Not CAMARA.IsRunning Then
            foto.Dispose()
            Return
        End If
        ' The old bitmap is disposed only after the picture box points at the new one, so the
        ' control never paints a disposed image.
        Dim anterior As Bitmap = BMP
        BMP = foto
        imagenFoto.Image = CType(BMP, Image)
        If anterior IsNot Nothing Then anterior.Dispose()
    End Sub

    Private Sub frmClienteFotoCaptura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim camaraNueva As New VideoCaptureDeviceForm
        ' On cancel CAMARA stays Nothing, no frames arrive, and the image passed to the
        ' constructor remains the one saved.
        If camaraNueva.ShowDialog = Windows.Forms.DialogResult.OK Then
            CAMARA = camaraNueva.VideoDevice
            AddHandler CAMARA.NewFrame, AddressOf CAPTURAR
            CAMARA.Start()
        End If
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' When no device was chosen CAMARA is Nothing, and the Try absorbs that case.
            CAMARA.Stop()
        Catch ex As Exception
        End Try
    End Sub

End Class

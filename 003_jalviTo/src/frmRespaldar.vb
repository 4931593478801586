''' <summary>
''' Asks whether to run a backup. The send button sets frmPrincipal.vRespaldar to True and the close
''' button sets it to False, then each closes the form. Closing also stores the checkbox choice for
''' the current company.
''' </summary>
Public Class frmRespaldar

    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        frmPrincipal.vRespaldar = True
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        frmPrincipal.vRespaldar = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every close, including the window's own close box, which leaves vRespaldar
    ''' unchanged. A checked CheckBox1 sets MostrarMensajeRespaldo to 0 for DatosEmpresa.idEmpresa.
    ''' </summary>
    Private Sub frmRespaldar_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If CheckBox1.Checked = True Then _
        EjecutarQuerySinResultados("Update Empresa set MostrarMensajeRespaldo = 0 Where idEmpresa = " & DatosEmpresa.idEmpresa)
    End Sub
End Class
